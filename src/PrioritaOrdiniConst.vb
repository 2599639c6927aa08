' Names the PrioritaOrdini table and its four columns as string constants, with no view or
' captions.
Namespace Sydadex.Base
Public Module PrioritaOrdiniConst

    Public Const TableName = "PrioritaOrdini"

    Public Const TableField_ID = "IDPrioritaOrdini"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_TimeStampCol = "TimeStampCol"

End Module
End Namespace
