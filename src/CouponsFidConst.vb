' Names of the fidelity coupon table, view and columns, as string constants. TableName and
' ViewName hold the same string, so both refer to the same database object.
Imports System.Data.SqlClient


Namespace Sydadex.Base

	Public Module CouponsFidConst
		Public Const TableName As String = "CouponFidelity"
		Public Const ViewName As String = "CouponFidelity"

		''' <summary>
		''' The identifier column here is IDCouponFid, which is a different name from the IDCoupon
		''' used by CouponsConst.
		''' </summary>
		Public Const TableField_ID As String = "IDCouponFid"
		Public Const TableField_CodStato As String = "CodStato"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_IDTessFid As String = "IDTessFid"						' --- Card Fidelity cui è associato il coupon
		Public Const TableField_IDCouponFidTemplate As String = "IDCouponFidTemplate"	' ---  Tipologia Coupon 
		Public Const TableField_IDMsgFidActivity As String = "IDMsgFidActivity"			' ---  Stampa Coupon legata all'incassato
		Public Const TableField_DataEmissione As String = "DataEmissione"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
	End Module

End Namespace
