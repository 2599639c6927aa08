' Names the InfoCtrlIncasso_CricuitoCashless table and view. Each row ties an amount and a note to
' a takings check through IDInfoCtrlIncasso and to a circuit through IDCircuitoCassless, and
' DescrCircuitoCashless gives that circuit's description.
Namespace Sydadex.Base
Public Module InfoCtrlIncassi_CircuitiCashlessConst

    Public Const TableName As String = "InfoCtrlIncasso_CricuitoCashless"
    Public Const ViewName As String = "viewInfoCtrlIncasso_CricuitoCashless"

    Public Const TableField_IDInfoCtrlIncasso As String = "IDInfoCtrlIncasso"
    Public Const TableField_IDCircuitoCassless As String = "IDCircuitoCassless"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_DescrCircuitoCashless As String = "DescrCircuitoCashless"

End Module
End Namespace
