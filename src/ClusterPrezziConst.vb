' Holds the ClusterPrezzi table name and its columns, including FLDefault. It declares no view
' name and no captions, and its TableField_ID matches ClientiFattConst.TableField_IDClusterPrezzi.
Namespace Sydadex.Base
    Public Module ClusterPrezziConst


        '-----------------------------------------------------------
        Public Const TableName As String = "ClusterPrezzi"

        '-----------------------------------------------------------
        Public Const TableField_ID As String = "IDClusterPrezzi"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_Descrizione As String = "Descrizione"
        Public Const TableField_FLDefault As String = "FLDefault"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"

    End Module
End Namespace
