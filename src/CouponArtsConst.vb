' Gives the table name and view name for coupon-to-article rows, their column names, and captions
' for the five columns that have one. The layout matches CouponRepsCassaConst, with IDArt, CodArt
' and DescrArt in place of the cash-register department fields, and the captions are the same.
Namespace Sydadex.Base
''' <summary>
''' The module is named CouponArtsConst, not after its file. Several modules in Sydadex.Base declare
''' TableName and ViewName, so unqualified use is ambiguous.
''' </summary>
Public Module CouponArtsConst
    Public Const TableName As String = "Coupon_Articoli"
    Public Const ViewName As String = "viewCoupon_Articoli"

    Public Const TableField_IDCoupon As String = "IDCoupon"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_SogliaQta As String = "SogliaQta"
    Public Const TableField_SogliaVal As String = "SogliaVal"
    ''' <summary>
    ''' The FLObbligatorio caption is Obbligatorio.
    ''' </summary>
    Public Const TableField_FLObbligatorio As String = "FLObbligatorio"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_CodCoupon As String = "CodCoupon"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"

    Public Const CaptionField_CodArt As String = "Codice"
    Public Const CaptionField_DescrArt As String = "Descrizione"
    Public Const CaptionField_SogliaQta As String = "Soglia Q.tà"
    Public Const CaptionField_SogliaVal As String = "Soglia Val."
    Public Const CaptionField_FLObbligatorio As String = "Obbligatorio"
End Module
End Namespace
