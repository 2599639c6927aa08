' Declares the table, view and column names for AssortimentoArt together with CaptionField_
' display strings.
Namespace Sydadex.Base
Public Module AssortimentiArtConst

    ' "AssortimentoArt"
    Public Const TableName As String = "AssortimentoArt"
    ' "viewAssortimentoArt"
    Public Const ViewName As String = "viewAssortimentoArt"

    ' "IDAssortimentoArt"
    Public Const TableField_ID As String = "IDAssortimentoArt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_NumArt As String = "NumArt"
    Public Const TableField_NumCliFatt As String = "NumCliFatt"

    ''' <summary>
    ''' Captions pair with columns only by suffix. Codice, Descrizione and Nota show their column
    ''' text unchanged, while CaptionField_NumArt shows Num. Articoli for NumArt.
    ''' </summary>
    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Nota As String = "Nota"
    Public Const CaptionField_NumArt As String = "Num. Articoli"
    Public Const CaptionField_NumCliFatt As String = "Num. Clienti Fatt."

End Module
End Namespace
