' Names a view and its columns as string constants. TableName and ViewName hold the same string,
' so either one addresses the same object.
Namespace Sydadex.Base
Public Module DocsTouchArtCodiciCassaConst
    Public Const TableName As String = "viewOrdersTouchArtCodiceCassa"
    Public Const ViewName As String = "viewOrdersTouchArtCodiceCassa"

    Public Const TableField_ID As String = "IDArtCodCassa"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_NumPezzi As String = "NumPezzi"
    Public Const TableField_DataUltimaVendita As String = "DataUltimaVendita"
End Module
End Namespace
