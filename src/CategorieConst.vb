' Declares the table, view and column names for Categoria plus captions for Codice, Descrizione
' and Nota.
Namespace Sydadex.Base
Public Module CategorieConst

    ' "Categoria"
    Public Const TableName As String = "Categoria"
    ' "viewCategoria"
    Public Const ViewName As String = "viewCategoria"

    ' "IDCategoria"
    Public Const TableField_ID As String = "IDCategoria"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' Same text as ArticoliConst.TableField_FLTabacchi. It has no caption constant in this module.
    ''' </summary>
    Public Const TableField_FLTabacchi As String = "FLTabacchi"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Nota As String = "Nota"

End Module
End Namespace
