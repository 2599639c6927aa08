' Collects the table, view, column and caption strings for MsgFidelity_Activity rows as constants.
' The view adds description columns that pair with the code and ID columns, and the captions are
' the label texts for a subset of them. Several modules in Sydadex.Base declare TableName,
' ViewName and the same TableField names, so any use outside a single module must qualify them
' with the module name to avoid an ambiguous reference.
Namespace Sydadex.Base
Public Module MsgFidActivitiesConst

    Public Const TableName = "MsgFidelity_Activity"
    Public Const ViewName = "viewMsgFidelity_Activity"

    Public Const TableField_ID = "IDMsgFidActivity"
    Public Const TableField_CodTipo = "CodTipo"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_IDListaClientiFid = "IDListaClientiFid"
    ''' <summary>
    ''' Same string as MsgFidTemplatesConst.TableField_ID, so both modules name this column
    ''' identically.
    ''' </summary>
    Public Const TableField_IDMsgFidTemplate = "IDMsgFidTemplate"
    Public Const TableField_IDCouponFidTemplate = "IDCouponFidTemplate"
    Public Const TableField_FLAttiva = "FLAttiva"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi vista
    Public Const TableField_DescrTipo = "DescrTipo"
    Public Const TableField_DescrListaClientiFid = "DescrListaClientiFid"
    Public Const TableField_DescrMsgFidTemplate = "DescrMsgFidTemplate"
    Public Const TableField_DescrCouponFidTemplate = "DescrCouponFidTemplate"
    Public Const TableField_CodTipoTrigger = "CodTipoTrigger"
    Public Const TableField_DescrTrigger = "DescrTrigger"

    ''' <summary>
    ''' These three captions reuse the column strings, so their label text changes whenever the
    ''' column constant does.
    ''' </summary>
    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione
    Public Const CaptionField_Nota = TableField_Nota

    ' campi vista
    Public Const CaptionField_DescrTipo = "Tipo"
    Public Const CaptionField_DescrListaClientiFid = "Lista Clienti Fid."
    Public Const CaptionField_DescrMsgFidTemplate = "Modello Messaggi"
    Public Const CaptionField_DescrCouponFidTemplate = "Modello Coupon"
    Public Const CaptionField_DescrTrigger = "Pianificazione"

End Module
End Namespace
