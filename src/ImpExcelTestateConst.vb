' Names the ImpExcelTestata table, its view, their columns and the captions. By name, a row
' describes one Excel import setup: the file, the sheet, a header row flag, a row offset, rounding
' decimals, default IDs and a set of FL option flags. The view adds readable codes for those IDs.
' The ID column name, IDImpExcelTestata, is the same string that ImpExcelMapColonneConst uses to
' point its rows back here.
Namespace Sydadex.Base
Public Module ImpExcelTestateConst

    Public Const TableName As String = "ImpExcelTestata"
    Public Const ViewName As String = "viewImpExcelTestata"

    Public Const TableField_ID As String = "IDImpExcelTestata"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_FullFileName As String = "FullFileName"
    Public Const TableField_FLRigaTestata As String = "FLRigaTestata"
    Public Const TableField_OffSetRighe As String = "OffSetRighe"
    Public Const TableField_NomeFoglio As String = "NomeFoglio"
    ''' <summary>
    ''' By name, each ID column has a view counterpart: IDClusterPrezzi has CodClusterPrezzi,
    ''' IDFornitore has CodForn, IDReparto has CodRepCassa, IDCategoria has CodCategoria, IDClasse
    ''' has CodClasse, IDAliquotaIVA has AliquotaIVA and IDUnitaMisuraAcq has SiglaUMAcq.
    ''' </summary>
    Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_IDReparto As String = "IDReparto"
    Public Const TableField_IDCategoria As String = "IDCategoria"
    Public Const TableField_IDClasse As String = "IDClasse"
    Public Const TableField_IDAliquotaIVA As String = "IDAliquotaIVA"
    Public Const TableField_IDUnitaMisuraAcq As String = "IDUnitaMisuraAcq"
    Public Const TableField_FLSelFile As String = "FLSelFile"
    Public Const TableField_FLAzzeraOrdinabilita As String = "FLAzzeraOrdinabilita"
    Public Const TableField_FLChiediDateValidita As String = "FLChiediDateValidita"
    Public Const TableField_FLImportaDescArtForn As String = "FLImportaDescArtForn"
    Public Const TableField_FLUsaPrimoFoglio As String = "FLUsaPrimoFoglio"
    Public Const TableField_FLUsaDescrArtForn As String = "FLUsaDescrArtForn"
    Public Const TableField_FLUsaUnitaMisuraConf As String = "FLUsaUnitaMisuraConf"
    Public Const TableField_FLUsaUnitaMisuraAcq As String = "FLUsaUnitaMisuraAcq"
    Public Const TableField_FLUsaAlberoMerceologico As String = "FLUsaAlberoMerceologico"
    Public Const TableField_FLUsaPrezzoVendConsigliato As String = "FLUsaPrezzoVendConsigliato"
    Public Const TableField_FLSpostaCodiciCassa As String = "FLSpostaCodiciCassa"
    Public Const TableField_FLSpostaCodiciArtForn As String = "FLSpostaCodiciArtForn"
    Public Const TableField_DecArrotondamento As String = "DecArrotondamento"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' COLONNE AGGIUNTIVE --> VIEW
    Public Const TableField_DescrTipo As String = "DescrTipo"
    ''' <summary>
    ''' DescrTipo, listed just above, is the view's text for CodTipo and is shown under the caption
    ''' Tipo.
    ''' </summary>
    Public Const TableField_CodClusterPrezzi As String = "CodClusterPrezzi"
    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_CodRepCassa As String = "CodRepCassa"
    Public Const TableField_CodCategoria As String = "CodCategoria"
    Public Const TableField_CodClasse As String = "CodClasse"
    Public Const TableField_SiglaUMAcq As String = "SiglaUMAcq"
    Public Const TableField_AliquotaIVA As String = "AliquotaIVA"

    ''' <summary>
    ''' There are only four captions, so the other columns have no caption constant in this module.
    ''' </summary>
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_FullFileName As String = "File Excel Riferimento"
    Public Const CaptionField_Nota As String = "Nota"
    Public Const CaptionField_DescrTipo As String = "Tipo"

End Module
End Namespace
