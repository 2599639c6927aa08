' Gives column names and display captions for goods-receipt check rows. It declares no table or
' view name.
Namespace Sydadex.Base
Public Module ControlloRicezioneMerceConst

    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_CodArtCassa As String = "CodArtCassa"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_CodDiff As String = "CodDiff"
    Public Const TableField_DescrDiff As String = "DescrDiff"
    ''' <summary>
    ''' The constant names Qta1 and Qta2 differ from the column text, which is Quantita1 and
    ''' Quantita2.
    ''' </summary>
    Public Const TableField_Qta1 As String = "Quantita1"
    Public Const TableField_QtaMisura1 As String = "QtaMisura1"
    Public Const TableField_Qta2 As String = "Quantita2"
    Public Const TableField_QtaMisura2 As String = "QtaMisura2"
    Public Const TableField_Riferimenti As String = "Riferimenti"

    ''' <summary>
    ''' IDArt, CodDiff and DescrDiff have no caption. Both quantity columns share the caption
    ''' Quantità, and both measure columns share Q.tà Misura, so the two quantity sets look the same
    ''' on screen.
    ''' </summary>
    Public Const CaptionField_NumRiga As String = "NumRiga"
    Public Const CaptionField_CodArt As String = "Codice"
    Public Const CaptionField_CodArtCassa As String = "Cod. Art. Cassa"
    Public Const CaptionField_DescrArt As String = "Descrizione"
    Public Const CaptionField_Quantita1 As String = "Quantità"
    Public Const CaptionField_QtaMisura1 As String = "Q.tà Misura"
    Public Const CaptionField_Quantita2 As String = "Quantità"
    Public Const CaptionField_QtaMisura2 As String = "Q.tà Misura"
    Public Const CaptionField_Riferimenti As String = "Riferimenti"

End Module
End Namespace
