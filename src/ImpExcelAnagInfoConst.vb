' Names the ImpExcelAnagInfo table and its columns. It then lists the three-digit codes for the
' items an Excel import can fill, in two sets, one for supplier articles and one for warehouse
' documents. The two sets reuse the same code strings for different items, so a code has a meaning
' only together with the set it belongs to.
Namespace Sydadex.Base
Public Module ImpExcelAnagInfoConst

    Public Const TableName As String = "ImpExcelAnagInfo"

    ''' <summary>
    ''' The two code sets below overlap, so Codice alone cannot tell them apart. CodTipo sits beside
    ''' it in the table.
    ''' </summary>
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_InfoAggiuntive As String = "InfoAggiuntive"
    ''' <summary>
    ''' GridIndex and GridColWidth are named for grid column placement and width. The FL columns
    ''' that follow are flags named for required, numeric and positive numeric values.
    ''' </summary>
    Public Const TableField_GridIndex As String = "GridIndex"
    Public Const TableField_GridColWidth As String = "GridColWidth"
    Public Const TableField_FLObbligatoria As String = "FLObbligatoria"
    Public Const TableField_FLNumerico As String = "FLNumerico"
    Public Const TableField_FLNumericoPositivo As String = "FLNumericoPositivo"
    Public Const TableField_Enumerato As String = "Enumerato"

    ' ARTICOLO FORNITORE
    Public Const ArtForn_CodForn As String = "001"
    ''' <summary>
    ''' Codes are zero-padded three-digit strings, so they sort as text in the same order as by
    ''' number. This set runs from 001 to 033 without gaps.
    ''' </summary>
    Public Const ArtForn_CodArtForn As String = "002"
    Public Const ArtForn_DescrArtForn As String = "003"
    Public Const ArtForn_DescrArtFornAgg As String = "004"
    Public Const ArtForn_DataListino As String = "005"
    Public Const ArtForn_CodVendita As String = "006"
    Public Const ArtForn_TipoVendArt As String = "007"
    Public Const ArtForn_AliquotaIVA As String = "008"
    Public Const ArtForn_UnitaMisuraConf As String = "009"
    Public Const ArtForn_PezziCartone As String = "010"
    Public Const ArtForn_CodRepCassa As String = "011"
    Public Const ArtForn_CodCategoria As String = "012"
    Public Const ArtForn_CodClasse As String = "013"
    Public Const ArtForn_PrezzoListino As String = "014"
    ''' <summary>
    ''' The six percentage discounts take consecutive codes 015 to 020. The document set below has
    ''' only five, 014 to 018.
    ''' </summary>
    Public Const ArtForn_ScontoPerc1 As String = "015"
    Public Const ArtForn_ScontoPerc2 As String = "016"
    Public Const ArtForn_ScontoPerc3 As String = "017"
    Public Const ArtForn_ScontoPerc4 As String = "018"
    Public Const ArtForn_ScontoPerc5 As String = "019"
    Public Const ArtForn_ScontoPerc6 As String = "020"
    Public Const ArtForn_ScontoVal As String = "021"
    Public Const ArtForn_ScontoMerce As String = "022"
    Public Const ArtForn_CostoAggVal As String = "023"
    Public Const ArtForn_CostoAggPerc As String = "024"
    Public Const ArtForn_NumeroRiga As String = "025"
    Public Const ArtForn_UnitaMisuraAcq As String = "026"
    Public Const ArtForn_PrezzoVendCons As String = "027"
    Public Const ArtForn_QtaConf As String = "028"
    ''' <summary>
    ''' The five sale prices take 029 to 033, after the suggested consumer price at 027.
    ''' </summary>
    Public Const ArtForn_PrezzoVend As String = "029"
    Public Const ArtForn_PrezzoVend2 As String = "030"
    Public Const ArtForn_PrezzoVend3 As String = "031"
    Public Const ArtForn_PrezzoVend4 As String = "032"
    Public Const ArtForn_PrezzoVend5 As String = "033"

    ' DOCUMENTO MAGAZZINO
    Public Const DocMag_CodArtForn As String = "001"
    ''' <summary>
    ''' This set reuses the supplier set's strings for other items. For example, 001 is CodArtForn
    ''' here but CodForn above, while 008 is the VAT rate in both. The set runs from 001 to 022.
    ''' </summary>
    Public Const DocMag_CodiceVendita As String = "002"
    Public Const DocMag_QtaConf As String = "003"
    Public Const DocMag_UnitaMisuraConf As String = "004"
    Public Const DocMag_Descrizione As String = "005"
    Public Const DocMag_UnitaMisuraAcq As String = "006"
    Public Const DocMag_PezziCartone As String = "007"
    Public Const DocMag_AliquotaIVA As String = "008"
    Public Const DocMag_CostoNetto As String = "009"
    Public Const DocMag_CostoAggVal As String = "010"
    Public Const DocMag_CostoAggPerc As String = "011"
    Public Const DocMag_ScontoVal As String = "012"
    Public Const DocMag_ScontoMerce As String = "013"
    Public Const DocMag_ScontoPerc1 As String = "014"
    Public Const DocMag_ScontoPerc2 As String = "015"
    Public Const DocMag_ScontoPerc3 As String = "016"
    Public Const DocMag_ScontoPerc4 As String = "017"
    Public Const DocMag_ScontoPerc5 As String = "018"
    ''' <summary>
    ''' Codes are not grouped by meaning: CostoNetto is 009 and CostoLordo is 019.
    ''' </summary>
    Public Const DocMag_CostoLordo As String = "019"
    Public Const DocMag_Quantita As String = "020"
    Public Const DocMag_PrezzoVendCons As String = "021"
    Public Const DocMag_CodRepCassa As String = "022"

End Module
End Namespace
