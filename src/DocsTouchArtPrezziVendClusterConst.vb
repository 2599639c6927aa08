' Names a view and its columns as string constants. As with the other DocsTouch modules, TableName
' and ViewName hold the same string.
Namespace Sydadex.Base
Public Module DocsTouchArtPrezziVendClusterConst
    Public Const TableName As String = "viewOrdersTouchArtPrezzoVendCluster"
    Public Const ViewName As String = "viewOrdersTouchArtPrezzoVendCluster"

    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"
    ''' <summary>
    ''' The first price column has no number, and the others run from 2 to 5. Code that builds these
    ''' names from a counter has to handle the first one separately.
    ''' </summary>
    Public Const TableField_PrezzoVendIvato As String = "PrezzoVendIvato"
    Public Const TableField_PrezzoVendIvato2 As String = "PrezzoVendIvato2"
    Public Const TableField_PrezzoVendIvato3 As String = "PrezzoVendIvato3"
    Public Const TableField_PrezzoVendIvato4 As String = "PrezzoVendIvato4"
    Public Const TableField_PrezzoVendIvato5 As String = "PrezzoVendIvato5"
End Module
End Namespace
