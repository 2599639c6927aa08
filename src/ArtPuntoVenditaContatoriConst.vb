' Holds the table, view and column name strings for Articolo_PuntoVendita_Contatori. Its table
' block repeats a triplet of Qta, QtaMisura and Val columns for four quantities: GiacenzaIniziale,
' Acquistato, Venduto and Giacenza. That makes twelve counter columns between IDArt and
' TimeStampCol.
Namespace Sydadex.Base
Public Module ArtPuntoVenditaContatoriConst

    Public Const TableName As String = "Articolo_PuntoVendita_Contatori"
    Public Const ViewName As String = "viewArticolo_PuntoVendita_Contatori"

    Public Const TableField_ID As String = "IDArtPVContatori"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_QtaGiacenzaIniziale As String = "QtaGiacenzaIniziale"
    Public Const TableField_QtaMisuraGiacenzaIniziale As String = "QtaMisuraGiacenzaIniziale"
    Public Const TableField_ValGiacenzaIniziale As String = "ValGiacenzaIniziale"
    Public Const TableField_QtaAcquistato As String = "QtaAcquistato"
    Public Const TableField_QtaMisuraAcquistato As String = "QtaMisuraAcquistato"
    Public Const TableField_ValAcquistato As String = "ValAcquistato"
    Public Const TableField_QtaVenduto As String = "QtaVenduto"
    Public Const TableField_QtaMisuraVenduto As String = "QtaMisuraVenduto"
    Public Const TableField_ValVenduto As String = "ValVenduto"
    Public Const TableField_QtaGiacenza As String = "QtaGiacenza"
    Public Const TableField_QtaMisuraGiacenza As String = "QtaMisuraGiacenza"
    Public Const TableField_ValGiacenza As String = "ValGiacenza"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"

    ''' <summary>
    ''' This pair breaks the triplet pattern. The first name starts with Quantita rather than Qta,
    ''' so building it as Qta plus Impegnata gives a name that does not match, and no Val column is
    ''' listed for it.
    ''' </summary>
    Public Const TableField_QuantitaImpegnata As String = "QuantitaImpegnata"
    Public Const TableField_QtaMisuraImpegnata As String = "QtaMisuraImpegnata"

    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"

    ''' <summary>
    ''' FLMagEsterno and FLDeposito are listed after the PV codes, apart from the first block.
    ''' </summary>
    Public Const TableField_FLMagEsterno As String = "FLMagEsterno"
    Public Const TableField_FLDeposito As String = "FLDeposito"

End Module
End Namespace
