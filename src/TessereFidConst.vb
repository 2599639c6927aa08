' Names the TesseraFidelity table, its view viewTesseraFidelity and their columns, then gives
' Italian display captions for part of them. Base-table, view and customer columns all share the
' TableField_ prefix, so the name does not show which source holds a column. Most CaptionField_
' names repeat a TableField_ suffix, but nothing in the code links a caption to its column.
Namespace Sydadex.Base
    Public Module TessereFidConst

        Public Const TableName As String = "TesseraFidelity"
        Public Const ViewName As String = "viewTesseraFidelity"

        ''' <summary>
        ''' The text IDTessFid is also TessFidMovsConst.TableField_IDTessFid.
        ''' </summary>
        Public Const TableField_ID As String = "IDTessFid"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_IDCategoriaTessFid As String = "IDCategoriaTessFid"
        Public Const TableField_IDCircuitoTessFid As String = "IDCircuitoTessFid"
        Public Const TableField_CodStato As String = "CodStato"
        ''' <summary>
        ''' IDClienteFid and IDClienteFidEncoded are distinct columns. Swapping the constants
        ''' compiles without error and reads or writes the other value.
        ''' </summary>
        Public Const TableField_IDClienteFid As String = "IDClienteFid"
        Public Const TableField_IDClienteFidEncoded As String = "IDClienteFidEncoded"
        Public Const TableField_IDPV As String = "IDPV"
        ''' <summary>
        ''' IDTessFidMadre is in the base-table group. Its code form, CodTessFidMadre, sits in the
        ''' later customer group and is the one with a caption.
        ''' </summary>
        Public Const TableField_IDTessFidMadre As String = "IDTessFidMadre"
        Public Const TableField_DataEmissione As String = "DataEmissione"           'NO Sydadex
        Public Const TableField_DataPrimaSpesa As String = "DataPrimaSpesa"
        Public Const TableField_DataUltimaSpesa As String = "DataUltimaSpesa"
        Public Const TableField_DataCreazione As String = "DataCreazione"
        Public Const TableField_DataScadenza As String = "DataScadenza"
        Public Const TableField_FLModificato As String = "FLModificato"
        Public Const TableField_DataInserimento As String = "DataInserimento"
        Public Const TableField_DataModifica As String = "DataModifica"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"


        'da viewTesseraFidelity 
        Public Const TableField_CodCatTessFid As String = "CodCatTessFid"
        Public Const TableField_DescrCatTessFid As String = "DescrCatTessFid"
        Public Const TableField_CodCircuitoTessFid As String = "CodCircuitoTessFid"
        Public Const TableField_DescrCircuitoTessFid As String = "DescrCircuitoTessFid"
        Public Const TableField_DescrStatoTessFid As String = "DescrStatoTessFid"
        Public Const TableField_CodPV As String = "CodPV"
        Public Const TableField_DescrPV As String = "DescrPV"
        Public Const TableField_FullDescrPV As String = "FullDescrPV"

        ' dati cliente collegato preso da ClientiFid
        Public Const TableField_CodiceClienteFid As String = "CodiceClienteFid"
        Public Const TableField_Nome As String = "Nome"
        Public Const TableField_Cognome As String = "Cognome"
        Public Const TableField_DataNascita As String = "DataNascita"
        Public Const TableField_CodTessFidMadre As String = "CodTessFidMadre"


        ''' <summary>
        ''' CaptionField_Codice and TableField_Codice hold the same text today. Using one in place
        ''' of the other gives the same string until either value changes.
        ''' </summary>
        Public Const CaptionField_Codice As String = "Codice"
        Public Const CaptionField_DataCreazione As String = "Data Creazione"
        Public Const CaptionField_DataPrimaSpesa As String = "Data Prima Spesa"
        Public Const CaptionField_DataUltimaSpesa As String = "Data Ultima Spesa"
        Public Const CaptionField_DataEmissione As String = "Data Emissione"
        Public Const CaptionField_DataScadenza As String = "Data Scadenza"
        Public Const CaptionField_CodCatTessFid As String = "Codice Categoria"
        Public Const CaptionField_DescrCatTessFid As String = "Categoria"
        Public Const CaptionField_CodCircuitoTessFid As String = "Codice Circuito"
        Public Const CaptionField_DescrCircuitoTessFid As String = "Circuito"
        ''' <summary>
        ''' This caption breaks the suffix pattern: its column constant is
        ''' TableField_DescrStatoTessFid. Matching captions to fields by name misses this pair.
        ''' </summary>
        Public Const CaptionField_DescrStato As String = "Stato"
        ''' <summary>
        ''' Not every field has a caption. FullDescrPV, FLModificato, IDClienteFidEncoded and the ID
        ''' columns have none.
        ''' </summary>
        Public Const CaptionField_CodPV As String = "Codice Punto Vendita"
        Public Const CaptionField_DescrPV As String = "Punto Vendita"
        Public Const CaptionField_Nome As String = "Nome"
        Public Const CaptionField_Cognome As String = "Cognome"
        Public Const CaptionField_DataNascita As String = "Data Nascita"
        Public Const CaptionField_CodTessFidMadre As String = "Tessera Madre"

    End Module
End Namespace
