' Names the MsgFidelity_Queue table, its view, its columns and the caption texts for a subset of
' them, as string constants. Rows carry IDs pointing at an activity and at ClienteFid, TessFid and
' CouponFid records, plus state and channel codes, a text and several date columns.
Namespace Sydadex.Base
Public Module MsgFidQueueConst

    Public Const TableName = "MsgFidelity_Queue"
    Public Const ViewNames = "viewMsgFidelity_Queue"

    Public Const TableField_ID = "IDMsgFidQueueItem"
    ''' <summary>
    ''' Shares its string with MsgFidActivitiesConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDMsgFidActivity = "IDMsgFidActivity"
    Public Const TableField_IDClienteFid = "IDClienteFid"
    Public Const TableField_IDTessFid = "IDTessFid"
    Public Const TableField_IDCouponFid = "IDCouponFid"
    Public Const TableField_CodStato = "CodStato"
    Public Const TableField_CodCanale = "CodCanale"
    Public Const TableField_Testo = "Testo"
    Public Const TableField_Data = "Data"
    Public Const TableField_DataOraScadenza = "DataOraScadenza"
    Public Const TableField_DataOraInvio = "DataOraInvio"
    Public Const TableField_LogInvio = "LogInvio"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi vista
    Public Const TableField_DescrCodStato = "DescrCodStato"
    Public Const TableField_DescrActivity = "DescrActivity"
    Public Const TableField_CodTipoActivity = "CodTipoActivity"
    Public Const TableField_DescrTipoActivity = "DescrTipoActivity"
    Public Const TableField_NominativoClienteFid = "NominativoClienteFid"
    Public Const TableField_DescrCodCanale = "DescrCodCanale"

    ''' <summary>
    ''' Captions exist only for the columns listed below; the ID columns, CodStato, CodCanale, Testo
    ''' and TimeStampCol have none, so label code needs its own text for those.
    ''' </summary>
    Public Const CaptionField_NominativoClienteFid = "Cliente Fid."
    Public Const CaptionField_DescrActivity = "Activity"
    Public Const CaptionField_DescrCodCanale = "Canale"
    Public Const CaptionField_DescrCodStato = "Stato"
    Public Const CaptionField_Data = "Data"
    Public Const CaptionField_DataOraScadenza = "Scadenza"
    Public Const CaptionField_DataOraInvio = "Invio"
    Public Const CaptionField_LogInvio = "Log"

End Module
End Namespace
