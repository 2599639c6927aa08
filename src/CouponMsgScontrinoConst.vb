' Gives the table name, view name and column names for coupon receipt-message rows. Only the text,
' style and alignment columns get captions.
Namespace Sydadex.Base
Public Module CouponMsgScontrinoConst
    Public Const TableName As String = "Coupon_MsgScontrino"
    Public Const ViewName As String = "viewCoupon_MsgScontrino"

    Public Const TableField_IDCoupon As String = "IDCoupon"
    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_Testo As String = "Testo"
    Public Const TableField_CodStile As String = "CodStile"
    Public Const TableField_CodAllinea As String = "CodAllinea"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_CodCoupon As String = "CodCoupon"

    ''' <summary>
    ''' DescrStile and DescrAllinea are the caption targets, not CodStile and CodAllinea, so the
    ''' grid labels the description columns.
    ''' </summary>
    Public Const TableField_DescrStile As String = "DescrStile"
    Public Const TableField_DescrAllinea As String = "DescrAllinea"

    Public Const CaptionField_Testo As String = "Testo"
    Public Const CaptionField_DescrStile As String = "Stile"
    Public Const CaptionField_DescrAllinea As String = "Allinea"

End Module
End Namespace
