' Names a table, its view and their columns as string constants. TableField_ID has the same value
' as the IDEDrawer constants in the two EDrawer transaction modules.
Namespace Sydadex.Base
Public Module EDrawersConst
    Public Const TableName As String = "EDrawer"
    Public Const ViewName As String = "viewEDrawer"

    Public Const TableField_ID As String = "IDEDrawer"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' FLCashboxMonete and FLCashboxBanconote are two separate columns that share the FLCashbox
    ''' prefix.
    ''' </summary>
    Public Const TableField_FLCashboxMonete As String = "FLCashboxMonete"
    Public Const TableField_FLCashboxBanconote As String = "FLCashboxBanconote"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
End Module
End Namespace
