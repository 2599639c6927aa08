' Names the InfoCtrlIncasso_AliquotaIVA table and its view. Each row refers through
' IDInfoCtrlIncasso to a takings check and holds an amount and a note for one VAT rate on a date.
Namespace Sydadex.Base
Public Module InfoCtrlIncassi_AliquoteIVAConst

    Public Const TableName As String = "InfoCtrlIncasso_AliquotaIVA"
    Public Const ViewName As String = "viewInfoCtrlIncasso_AliquotaIVA"

    Public Const TableField_IDInfoCtrlIncasso As String = "IDInfoCtrlIncasso"
    Public Const TableField_Aliquota As String = "Aliquota"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

End Module
End Namespace
