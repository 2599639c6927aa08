' Names the invoice header table and view and every header column: type and state codes, date and
' number, currency, header-level surcharge and discount, taxable, tax and total amounts, then
' blocks for the transmitter, the recipient, the Cedente party and the Committente party.
' TableField_ID is the column that the payment-info and line modules reuse as
' TableField_IDFatturaPA. Captions exist only for part of the columns. Because these are Public
' Const values, callers hold copies fixed at compile time and must be rebuilt after an edit.
Namespace Sydadex.Base
Public Module FatturePAConst
    Public Const TableName As String = "FatturaPA_Testata"
    Public Const ViewName As String = "viewFatturaPA_Testata"

    ''' <summary>
    ''' IDFatturaPA is repeated as TableField_IDFatturaPA in FatturaPA_InfoPagamentoConst and
    ''' FatturaPA_RigheConst; renaming it here alone would leave those modules naming the old
    ''' column.
    ''' </summary>
    Public Const TableField_ID As String = "IDFatturaPA"
    Public Const TableField_CodStato As String = "CodStato"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Numero As String = "Numero"
    Public Const TableField_Divisa As String = "Divisa"
    ''' <summary>
    ''' Header-level surcharge and discount use the same column names as the line-level pairs in
    ''' FatturaPA_RigheConst, so a query that joins the two tables must qualify these columns by
    ''' table.
    ''' </summary>
    Public Const TableField_MaggiorazioneVal As String = "MaggiorazioneVal"
    Public Const TableField_MaggiorazionePerc As String = "MaggiorazionePerc"
    Public Const TableField_ScontoVal As String = "ScontoVal"
    Public Const TableField_ScontoPerc As String = "ScontoPerc"
    Public Const TableField_ImponibileTotale As String = "ImponibileTotale"
    Public Const TableField_ImpostaTotale As String = "ImpostaTotale"
    Public Const TableField_ImportoTotale As String = "ImportoTotale"
    Public Const TableField_Arrotondamento As String = "Arrotondamento"
    Public Const TableField_Causale As String = "Causale"
    Public Const TableField_FLArt73 As String = "FLArt73"
    ''' <summary>
    ''' The prefixes Trasmittente_, Destinatario_, Cedente_ and Committente_ group the columns per
    ''' party. Cedente_ and Committente_ carry the same twelve suffixes, so a name for one party can
    ''' be built from the other's by swapping the prefix: "Cedente_SedeCAP" becomes
    ''' "Committente_SedeCAP".
    ''' </summary>
    Public Const TableField_Trasmittente_IDPaese As String = "Trasmittente_IDPaese"
    Public Const TableField_Trasmittente_IDCodice As String = "Trasmittente_IDCodice"
    Public Const TableField_Trasmittente_Telefono As String = "Trasmittente_Telefono"
    Public Const TableField_Trasmittente_EMail As String = "Trasmittente_EMail"
    Public Const TableField_ProgressivoInvio As String = "ProgressivoInvio"
    Public Const TableField_Destinatario_Codice As String = "Destinatario_Codice"
    Public Const TableField_Destinatario_IndirizzoPEC As String = "Destinatario_IndirizzoPEC"
    ''' <summary>
    ''' IDFornitore and IDSchemaPagForn carry the same strings as FornitoriConst.TableField_ID and
    ''' FornSchemiPagConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_IDSchemaPagForn As String = "IDSchemaPagForn"
    Public Const TableField_Cedente_IDPaese As String = "Cedente_IDPaese"
    Public Const TableField_Cedente_IDCodice As String = "Cedente_IDCodice"
    Public Const TableField_Cedente_CodiceFiscale As String = "Cedente_CodiceFiscale"
    Public Const TableField_Cedente_Denominazione As String = "Cedente_Denominazione"
    Public Const TableField_Cedente_Nome As String = "Cedente_Nome"
    Public Const TableField_Cedente_Cognome As String = "Cedente_Cognome"
    Public Const TableField_Cedente_Titolo As String = "Cedente_Titolo"
    Public Const TableField_Cedente_SedeIndirizzo As String = "Cedente_SedeIndirizzo"
    Public Const TableField_Cedente_SedeCAP As String = "Cedente_SedeCAP"
    Public Const TableField_Cedente_SedeComune As String = "Cedente_SedeComune"
    Public Const TableField_Cedente_SedeProvincia As String = "Cedente_SedeProvincia"
    Public Const TableField_Cedente_SedeIDNazione As String = "Cedente_SedeIDNazione"
    ''' <summary>
    ''' IDPV sits between the Cedente_ and Committente_ blocks and is the same column name as
    ''' FornPuntiVenditaConst.TableField_IDPV.
    ''' </summary>
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_Committente_IDPaese As String = "Committente_IDPaese"
    Public Const TableField_Committente_IDCodice As String = "Committente_IDCodice"
    Public Const TableField_Committente_CodiceFiscale As String = "Committente_CodiceFiscale"
    Public Const TableField_Committente_Denominazione As String = "Committente_Denominazione"
    Public Const TableField_Committente_Nome As String = "Committente_Nome"
    Public Const TableField_Committente_Cognome As String = "Committente_Cognome"
    Public Const TableField_Committente_Titolo As String = "Committente_Titolo"
    Public Const TableField_Committente_SedeIndirizzo As String = "Committente_SedeIndirizzo"
    Public Const TableField_Committente_SedeCAP As String = "Committente_SedeCAP"
    Public Const TableField_Committente_SedeComune As String = "Committente_SedeComune"
    Public Const TableField_Committente_SedeProvincia As String = "Committente_SedeProvincia"
    Public Const TableField_Committente_SedeIDNazione As String = "Committente_SedeIDNazione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' DescrTipo, DescrStato, Fornitore, PuntoVendita and CodPagato are declared after
    ''' TimeStampCol, apart from the other columns. Of these, only CodPagato has no caption below.
    ''' </summary>
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_DescrStato As String = "DescrStato"
    Public Const TableField_Fornitore As String = "Fornitore"
    Public Const TableField_PuntoVendita As String = "PuntoVendita"
    Public Const TableField_CodPagato As String = "CodPagato"

    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_DescrStato As String = "Stato"
    Public Const CaptionField_Fornitore As String = "Fornitore"
    Public Const CaptionField_PuntoVendita As String = "Punto Vendita"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_Numero As String = "Numero"
    Public Const CaptionField_Divisa As String = "Divisa"
    Public Const CaptionField_ImponibileTotale As String = "Imponibile Totale"
    Public Const CaptionField_ImpostaTotale As String = "Imposta Totale"
    Public Const CaptionField_ImportoTotale As String = "Importo Totale"
    Public Const CaptionField_Causale As String = "Causale"
    ''' <summary>
    ''' Of the twelve Cedente_ and twelve Committente_ columns, only IDCodice, CodiceFiscale and
    ''' Denominazione get captions, each with the party name in front.
    ''' </summary>
    Public Const CaptionField_Cedente_IDCodice As String = "Cedente ID Fiscale"
    Public Const CaptionField_Cedente_CodiceFiscale As String = "Cedente Codice Fiscale"
    Public Const CaptionField_Cedente_Denominazione As String = "Cedente Denominazione"
    Public Const CaptionField_Committente_IDCodice As String = "Committente ID Fiscale"
    Public Const CaptionField_Committente_CodiceFiscale As String = "Committente Codice Fiscale"
    Public Const CaptionField_Committente_Denominazione As String = "Committente Denominazione"
End Module
End Namespace
