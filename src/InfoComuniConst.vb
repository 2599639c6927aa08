' Names the InfoComuni table and its columns. Each row carries a language, a type and a code with
' a description, and Ordine gives its sort position. Captions are defined for code and
' description.
Namespace Sydadex.Base
Public Module InfoComuniConst

    Public Const TableName As String = "InfoComuni"

    Public Const TableField_CodLingua As String = "CodLingua"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Ordine As String = "Ordine"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"

End Module
End Namespace
