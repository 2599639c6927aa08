' Names the Inventario_Liste table. Each list belongs to an inventory through IDInventario, the ID
' column name of InventariConst, and its own ID is the string that article lines use as
' IDListaInv.
Namespace Sydadex.Base
Public Module InventarioListeConst

    Public Const TableName As String = "Inventario_Liste"

    Public Const TableField_ID As String = "IDListaInv"
    Public Const TableField_IDInventario As String = "IDInventario"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

End Module
End Namespace
