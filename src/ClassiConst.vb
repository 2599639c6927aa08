' Declares the table, view and column names for Classe plus captions for three of them.
Namespace Sydadex.Base
Public Module ClassiConst

    '"Classe"
    Public Const TableName As String = "Classe"
    ' "viewClasse"
    Public Const ViewName As String = "viewClasse"

    ' "IDClasse"
    Public Const TableField_ID As String = "IDClasse"
    ''' <summary>
    ''' Same text as CategorieConst.TableField_ID, and IDRepartoCassa below matches
    ''' ArticoliConst.TableField_IDRepartoCassa. Each is a separate constant that must be changed on
    ''' its own.
    ''' </summary>
    Public Const TableField_IDCategoria As String = "IDCategoria"
    Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' CodCategoria sits beside IDCategoria by name and has no caption.
    ''' </summary>
    Public Const TableField_CodCategoria As String = "CodCategoria"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Nota As String = "Nota"

End Module
End Namespace
