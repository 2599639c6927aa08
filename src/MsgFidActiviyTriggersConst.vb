' Lists the table and view names and the columns of MsgFidelity_Activity_Triggers as string
' constants, with no caption constants.
Namespace Sydadex.Base
Public Module MsgFidActiviyTriggersConst

    Public Const TableName = "MsgFidelity_Activity_Triggers"
    Public Const ViewName = "viewMsgFidelity_Activity_Triggers"

    ''' <summary>
    ''' No TableField_ID is declared here; this column shares its string with
    ''' MsgFidActivitiesConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDMsgFidActivity = "IDMsgFidActivity"
    Public Const TableField_Ordine = "Ordine"
    Public Const TableField_FLAttivo = "FLAttivo"
    Public Const TableField_CodTipo = "CodTipo"
    Public Const TableField_GGSettimana = "GGSettimana"
    Public Const TableField_GGMese = "GGMese"
    Public Const TableField_MMAnno = "MMAnno"
    Public Const TableField_Data = "Data"
    Public Const TableField_TimeInterval = "TimeInterval"
    Public Const TableField_OraInizio = "OraInizio"
    Public Const TableField_OraFine = "OraFine"
    Public Const TableField_TimeStampCol = "TimeStampCol"

End Module
End Namespace
