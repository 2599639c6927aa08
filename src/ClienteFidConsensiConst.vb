Namespace Sydadex.Base
''' <summary>
''' Column names for ClienteFidelity_Consensi. Module members are promoted to Sydadex.Base, so
''' qualify shared names such as TableName with the module name.
''' </summary>
Public Module ClienteFidConsensiConst

    ' "ClienteFidelity_Consensi"
    Public Const TableName As String = "ClienteFidelity_Consensi"
    ' "viewClienteFidelity_Consensi"
    Public Const ViewName As String = "viewClienteFidelity_Consensi"

    ' "IDConsensoClienteFid"
    Public Const TableField_ID As String = "IDConsensoClienteFid"
    Public Const TableField_IDClienteFid As String = "IDClienteFid"
    Public Const TableField_IDConsensoFid As String = "IDConsensoFid"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_FLConsenso As String = "FLConsenso"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

End Module
End Namespace
