' Names the supplier table and view and all their columns: identity and priority, company name and
' address, contacts, tax codes, file types, paths and names for master data, documents and orders,
' purchase defaults, payment scheme, five contact persons, bank account and several flags. Other
' modules point at this table through columns named IDFornitore, the same string as TableField_ID.
' Captions cover only a small part of the columns, and the five contact blocks share one set of
' unnumbered captions. As Public Const values, these strings are fixed into each caller at compile
' time, so a rename needs callers rebuilt.
Namespace Sydadex.Base
Public Module FornitoriConst
    Public Const TableName As String = "Fornitore"
    Public Const ViewName As String = "viewFornitore"

    ''' <summary>
    ''' Same string as IDFornitore in FornDepositiConst, FornPagamentiConst, FornPuntiVenditaConst,
    ''' FornScadenzePagConst, FornScadenzePagTestateConst, FornPagamentoScadenzeConst and
    ''' FatturePAConst.
    ''' </summary>
    Public Const TableField_ID As String = "IDFornitore"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_CodPriorita As String = "CodPriorita"
    Public Const TableField_RagioneSociale As String = "RagioneSociale"
    Public Const TableField_Indirizzo As String = "Indirizzo"
    Public Const TableField_Citta As String = "Citta"
    Public Const TableField_CAP As String = "CAP"
    Public Const TableField_Provincia As String = "Provincia"
    Public Const TableField_IndirizzoMail As String = "IndirizzoMail"
    Public Const TableField_Telefono1 As String = "Telefono1"
    Public Const TableField_Telefono2 As String = "Telefono2"
    Public Const TableField_PartitaIVA As String = "PartitaIVA"
    Public Const TableField_CodiceFiscale As String = "CodiceFiscale"
    ''' <summary>
    ''' File settings come in three groups, Anag, Doc and Ordini, each with a type code, a path and
    ''' a file name. The Ordini trio also appears in FornPuntiVenditaConst.
    ''' </summary>
    Public Const TableField_CodTipoFileAnag As String = "CodTipoFileAnag"
    Public Const TableField_CodTipoFileDoc As String = "CodTipoFileDoc"
    Public Const TableField_CodTipoFileOrdini As String = "CodTipoFileOrdini"
    Public Const TableField_PathFileAnag As String = "PathFileAnag"
    Public Const TableField_PathFileDoc As String = "PathFileDoc"
    Public Const TableField_PathFileOrdini As String = "PathFileOrdini"
    Public Const TableField_FileAnag As String = "FileAnag"
    Public Const TableField_FileDoc As String = "FileDoc"
    Public Const TableField_FileOrdini As String = "FileOrdini"
    ''' <summary>
    ''' DataImportAnag is captioned "Agg.to Anag." below and is the only file-related column with a
    ''' caption.
    ''' </summary>
    Public Const TableField_DataImportAnag As String = "DataImportAnag"
    Public Const TableField_IDUnitaMisuraAcq As String = "IDUnitaMisuraAcq"
    Public Const TableField_FLPrezziCartone As String = "FLPrezziCartone"
    Public Const TableField_FLVarArtInfo As String = "FLVarArtInfo"
    ''' <summary>
    ''' Same string as FornSchemiPagConst.TableField_ID, naming this supplier's payment scheme.
    ''' </summary>
    Public Const TableField_IDSchemaPagForn As String = "IDSchemaPagForn"
    ''' <summary>
    ''' Referente1 to Referente5 each carry the same six suffixes: Nominativo, Titolo, NumTelUff,
    ''' NumTelCell, NumTelFax and IndEMail. A column name can be built by joining "Referente", the
    ''' number and the suffix; for example, 3 and "_IndEMail" give "Referente3_IndEMail".
    ''' </summary>
    Public Const TableField_Referente1_Nominativo As String = "Referente1_Nominativo"
    Public Const TableField_Referente1_Titolo As String = "Referente1_Titolo"
    Public Const TableField_Referente1_NumTelUff As String = "Referente1_NumTelUff"
    Public Const TableField_Referente1_NumTelCell As String = "Referente1_NumTelCell"
    Public Const TableField_Referente1_NumTelFax As String = "Referente1_NumTelFax"
    Public Const TableField_Referente1_IndEMail As String = "Referente1_IndEMail"
    Public Const TableField_Referente2_Nominativo As String = "Referente2_Nominativo"
    Public Const TableField_Referente2_Titolo As String = "Referente2_Titolo"
    Public Const TableField_Referente2_NumTelUff As String = "Referente2_NumTelUff"
    Public Const TableField_Referente2_NumTelCell As String = "Referente2_NumTelCell"
    Public Const TableField_Referente2_NumTelFax As String = "Referente2_NumTelFax"
    Public Const TableField_Referente2_IndEMail As String = "Referente2_IndEMail"
    Public Const TableField_Referente3_Nominativo As String = "Referente3_Nominativo"
    Public Const TableField_Referente3_Titolo As String = "Referente3_Titolo"
    Public Const TableField_Referente3_NumTelUff As String = "Referente3_NumTelUff"
    Public Const TableField_Referente3_NumTelCell As String = "Referente3_NumTelCell"
    Public Const TableField_Referente3_NumTelFax As String = "Referente3_NumTelFax"
    Public Const TableField_Referente3_IndEMail As String = "Referente3_IndEMail"
    Public Const TableField_Referente4_Nominativo As String = "Referente4_Nominativo"
    Public Const TableField_Referente4_Titolo As String = "Referente4_Titolo"
    Public Const TableField_Referente4_NumTelUff As String = "Referente4_NumTelUff"
    Public Const TableField_Referente4_NumTelCell As String = "Referente4_NumTelCell"
    Public Const TableField_Referente4_NumTelFax As String = "Referente4_NumTelFax"
    Public Const TableField_Referente4_IndEMail As String = "Referente4_IndEMail"
    Public Const TableField_Referente5_Nominativo As String = "Referente5_Nominativo"
    Public Const TableField_Referente5_Titolo As String = "Referente5_Titolo"
    Public Const TableField_Referente5_NumTelUff As String = "Referente5_NumTelUff"
    Public Const TableField_Referente5_NumTelCell As String = "Referente5_NumTelCell"
    Public Const TableField_Referente5_NumTelFax As String = "Referente5_NumTelFax"
    Public Const TableField_Referente5_IndEMail As String = "Referente5_IndEMail"
    Public Const TableField_Nota As String = "Nota"
    ''' <summary>
    ''' The CC_ columns hold the supplier's bank, branch, branch address and IBAN.
    ''' </summary>
    Public Const TableField_CC_Banca As String = "CC_Banca"
    Public Const TableField_CC_Filiale As String = "CC_Filiale"
    Public Const TableField_CC_FilialeIndirizzo As String = "CC_FilialeIndirizzo"
    Public Const TableField_CC_IBAN As String = "CC_IBAN"
    Public Const TableField_FLCeDi As String = "FLCeDi"
    Public Const TableField_FLDocAcqNumAuto As String = "FLDocAcqNumAuto"
    Public Const TableField_FLDocAcqDataMovMerceNow As String = "FLDocAcqDataMovMerceNow"
    Public Const TableField_FLEstero As String = "FLEstero"
    Public Const TableField_FLTabacchi As String = "FLTabacchi"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' FLScadenzePagamentoAperte is declared apart, after TimeStampCol, and has no caption.
    ''' </summary>
    Public Const TableField_FLScadenzePagamentoAperte As String = "FLScadenzePagamentoAperte"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_RagioneSociale As String = "Ragione Sociale"
    Public Const CaptionField_CodPriorita As String = "Priorità"
    Public Const CaptionField_PartitaIVA As String = "Partita I.V.A."
    Public Const CaptionField_CodiceFiscale As String = "Codice Fiscale"
    Public Const CaptionField_DataImportAnag As String = "Agg.to Anag."

    ''' <summary>
    ''' These captions carry no number, so the same text labels the matching column of each of the
    ''' five contact blocks. A grid showing two blocks at once would show repeated headers.
    ''' </summary>
    Public Const CaptionField_Referente_Nominativo As String = "Nominativo"
    Public Const CaptionField_Referente_Titolo As String = "Titolo"
    Public Const CaptionField_Referente_NumTelUff As String = "Num. Tel. Uff."
    Public Const CaptionField_Referente_NumTelCell As String = "Num. Tel. Cell."
    Public Const CaptionField_Referente_NumTelFax As String = "Num. Tel. Fax"
    Public Const CaptionField_Referente_IndEMail As String = "Ind. E-Mail"

    Public Const CaptionField_Nota As String = "Nota"

    ''' <summary>
    ''' FLCeDi is the only flag in this module with a caption.
    ''' </summary>
    Public Const CaptionField_FLCeDi As String = "Ce.Di."
End Module
End Namespace
