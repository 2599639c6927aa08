' Declares the table name and three column names for CircuitoCashless, with no view or caption
' constants.
Namespace Sydadex.Base
Public Module CircuitiCashlessConst

    ' "CircuitoCashless"
    Public Const TableName As String = "CircuitoCashless"

    ' "IDCircuitoCashless"
    Public Const TableField_ID As String = "IDCircuitoCashless"

    Public Const TableField_Codice As String = "Codice"

    Public Const TableField_Descrizione As String = "Descrizione"

End Module
End Namespace
