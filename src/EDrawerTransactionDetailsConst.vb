' Names a detail table, its view and their columns as string constants. Each row is linked by
' IDEDrawerTrans to the table named in EDrawerTransactionsConst, and it carries fifteen Qta and
' fifteen Val columns with matching suffixes. The view name again is the table name with view in
' front.
Namespace Sydadex.Base
Public Module EDrawerTransactionDetailsConst
    Public Const TableName As String = "EDrawerTransDet"
    Public Const ViewName As String = "viewEDrawerTransDet"

    ''' <summary>
    ''' This holds the same string as EDrawerTransactionsConst.TableField_ID, and this module has no
    ''' TableField_ID of its own.
    ''' </summary>
    Public Const TableField_IDEDrawerTrans As String = "IDEDrawerTrans"
    Public Const TableField_CodTipo As String = "CodTipo"
    ''' <summary>
    ''' The Qta and Val constants share fifteen five-digit suffixes, zero-padded so that text order
    ''' matches numeric order: Qta00005 sorts before Qta00010, just as 5 comes before 10. Each
    ''' QtaNNNNN has a ValNNNNN with the same suffix.
    ''' </summary>
    Public Const TableField_Qta00001 As String = "Qta00001"
    Public Const TableField_Qta00002 As String = "Qta00002"
    Public Const TableField_Qta00005 As String = "Qta00005"
    Public Const TableField_Qta00010 As String = "Qta00010"
    Public Const TableField_Qta00020 As String = "Qta00020"
    Public Const TableField_Qta00050 As String = "Qta00050"
    Public Const TableField_Qta00100 As String = "Qta00100"
    Public Const TableField_Qta00200 As String = "Qta00200"
    Public Const TableField_Qta00500 As String = "Qta00500"
    Public Const TableField_Qta01000 As String = "Qta01000"
    Public Const TableField_Qta02000 As String = "Qta02000"
    Public Const TableField_Qta05000 As String = "Qta05000"
    Public Const TableField_Qta10000 As String = "Qta10000"
    Public Const TableField_Qta20000 As String = "Qta20000"
    Public Const TableField_Qta50000 As String = "Qta50000"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_Val00001 As String = "Val00001"
    Public Const TableField_Val00002 As String = "Val00002"
    Public Const TableField_Val00005 As String = "Val00005"
    Public Const TableField_Val00010 As String = "Val00010"
    Public Const TableField_Val00020 As String = "Val00020"
    Public Const TableField_Val00050 As String = "Val00050"
    Public Const TableField_Val00100 As String = "Val00100"
    Public Const TableField_Val00200 As String = "Val00200"
    Public Const TableField_Val00500 As String = "Val00500"
    Public Const TableField_Val01000 As String = "Val01000"
    Public Const TableField_Val02000 As String = "Val02000"
    Public Const TableField_Val05000 As String = "Val05000"
    Public Const TableField_Val10000 As String = "Val10000"
    Public Const TableField_Val20000 As String = "Val20000"
    Public Const TableField_Val50000 As String = "Val50000"
    ''' <summary>
    ''' ValTotale has no Qta counterpart.
    ''' </summary>
    Public Const TableField_ValTotale As String = "ValTotale"
    ''' <summary>
    ''' The EDrawerTrans_ constants are column names from EDrawerTransactionsConst with that prefix
    ''' added, so IDEDrawer becomes EDrawerTrans_IDEDrawer. FLOnlyLog has no unprefixed counterpart
    ''' in EDrawerTransactionsConst.
    ''' </summary>
    Public Const TableField_EDrawerTrans_IDEDrawer As String = "EDrawerTrans_IDEDrawer"
    Public Const TableField_EDrawerTrans_CodTipo As String = "EDrawerTrans_CodTipo"
    Public Const TableField_EDrawerTrans_Inizio As String = "EDrawerTrans_Inizio"
    Public Const TableField_EDrawerTrans_Fine As String = "EDrawerTrans_Fine"
    Public Const TableField_EDrawerTrans_FLOnlyLog As String = "EDrawerTrans_FLOnlyLog"

End Module
End Namespace
