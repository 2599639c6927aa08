' Declares the table name and the ID, code and description column names for
' CategoriaTessereFidelity, with matching captions and no ViewName.
Namespace Sydadex.Base
Public Module CategorieTessFidConst

    ' "CategoriaTessereFidelity"
    Public Const TableName As String = "CategoriaTessereFidelity"

    ' "IDCategoriaTessFid"
    Public Const TableField_ID As String = "IDCategoriaTessFid"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"

End Module
End Namespace
