' Gives the table name, view name, column names and two captions for links between coupons and
' fidelity card categories. Unlike the other coupon link modules, it has no CodTipo, NumRiga or
' threshold columns.
Namespace Sydadex.Base
Public Module CouponCatTessFidConst
    Public Const TableName As String = "Coupon_CatTessFid"
    Public Const ViewName As String = "viewCoupon_CatTessFid"

    Public Const TableField_IDCoupon As String = "IDCoupon"
    Public Const TableField_IDCategoriaTessFid As String = "IDCategoriaTessFid"
    Public Const TableField_FLObbligatorio As String = "FLObbligatorio"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_CodCoupon As String = "CodCoupon"

    ''' <summary>
    ''' Only the category code and description get captions.
    ''' </summary>
    Public Const TableField_CodCatTessFid As String = "CodCatTessFid"
    Public Const TableField_DescrCatTessFid As String = "DescrCatTessFid"

    Public Const CaptionField_CodCatTessFid As String = "Codice"
    Public Const CaptionField_DescrCatTessFid As String = "Descrizione"

End Module
End Namespace
