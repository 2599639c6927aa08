' Holds only column name strings, with no table or view name, in three blank-line groups: NumRiga
' to Totale, then SiglaUM and the classification descriptions, then IDRepProd to
' PortaleB2B_FLOrdVincoloGiac. Several values match OrdiniClienteEvasioneArtConst columns, such as
' NumRiga, IDArt, CodArt, Quantita and QtaMisura, but the article description is DescrArt here and
' Descrizione there.
Namespace Sydadex.Base
Public Module PortaleOrdiniConst

    Public Const TableField_NumRiga = "NumRiga"
    Public Const TableField_IDArt = "IDArt"
    Public Const TableField_CodArt = "CodArt"
    Public Const TableField_DescrArt = "DescrArt"
    Public Const TableField_CodTipoVendArt = "CodTipoVendArt"
    Public Const TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo"
    Public Const TableField_CodAliquotaIVA = "CodAliquotaIVA"
    Public Const TableField_AliquotaIVA = "AliquotaIVA"
    Public Const TableField_PezziImballo = "PezziImballo"
    Public Const TableField_PrezzoVend = "PrezzoVend"
    Public Const TableField_ScontoPerc = "ScontoPerc"
    Public Const TableField_PrezzoVendNetto = "PrezzoVendNetto"
    Public Const TableField_Quantita = "Quantita"
    Public Const TableField_QtaMisura = "QtaMisura"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_Imponibile = "Imponibile"
    Public Const TableField_Imposta = "Imposta"
    Public Const TableField_Totale = "Totale"

    Public Const TableField_SiglaUM = "SiglaUM"
    Public Const TableField_DescrCategoria = "DescrCategoria"
    Public Const TableField_DescrClasse = "DescrClasse"
    Public Const TableField_DescrSottoClasse = "DescrSottoClasse"

    Public Const TableField_IDRepProd = "IDRepProd"
    Public Const TableField_DescrRepProd = "DescrRepProd"
    Public Const TableField_CodiciCassa = "CodiciCassa"
    Public Const TableField_FLOrdinato = "FLOrdinato"
    ''' <summary>
    ''' QuantitaGiac and QtaMisuraGiac mirror the Quantita/QtaMisura pair of the first group.
    ''' </summary>
    Public Const TableField_QuantitaGiac = "QuantitaGiac"
    Public Const TableField_QtaMisuraGiac = "QtaMisuraGiac"
    Public Const TableField_PortaleB2B_FLOrdVincoloGiac = "PortaleB2B_FLOrdVincoloGiac"

End Module
End Namespace
