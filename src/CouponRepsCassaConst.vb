' Gives the table name, view name, column names and captions for linking coupons to cash-register
' departments. It has the same columns as CouponArtsConst, with IDRepartoCassa, CodRepCassa and
' DescrRepCassa in place of the article fields.
Namespace Sydadex.Base
Public Module CouponRepsCassaConst
    Public Const TableName As String = "Coupon_RepCassa"
    Public Const ViewName As String = "viewCoupon_RepCassa"

    Public Const TableField_IDCoupon As String = "IDCoupon"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
    Public Const TableField_NumRiga As String = "NumRiga"
    ''' <summary>
    ''' SogliaQta and SogliaVal are separate columns. Their captions, Soglia Q.tà and Soglia Val.,
    ''' are the same strings as in CouponArtsConst.
    ''' </summary>
    Public Const TableField_SogliaQta As String = "SogliaQta"
    Public Const TableField_SogliaVal As String = "SogliaVal"
    Public Const TableField_FLObbligatorio As String = "FLObbligatorio"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_CodCoupon As String = "CodCoupon"
    Public Const TableField_CodRepCassa As String = "CodRepCassa"
    Public Const TableField_DescrRepCassa As String = "DescrRepCassa"

    ''' <summary>
    ''' The caption texts match CouponArtsConst, so an article grid and a department grid show the
    ''' same headers.
    ''' </summary>
    Public Const CaptionField_CodRepCassa As String = "Codice"
    Public Const CaptionField_DescrRepCassa As String = "Descrizione"
    Public Const CaptionField_SogliaQta As String = "Soglia Q.tà"
    Public Const CaptionField_SogliaVal As String = "Soglia Val."
    Public Const CaptionField_FLObbligatorio As String = "Obbligatorio"

End Module
End Namespace
