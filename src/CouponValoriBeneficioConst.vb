' Names of the table, view, columns and caption for coupon benefit values, as string constants;
' the view adds CodCoupon on top of the table columns.
Namespace Sydadex.Base

	''' <summary>
	'''  Costante della classe Coupon valori Beneficio
	''' </summary>
	Public Module CouponValoriBeneficioConst
		Public Const TableName As String = "Coupon_BeneficioVal"
		Public Const ViewName As String = "viewCoupon_BeneficioVal"

		Public Const TableField_IDCoupon As String = "IDCoupon"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_Valore As String = "Valore"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- View
		Public Const TableField_CodCoupon As String = "CodCoupon"

		''' <summary>
		''' The caption text is the same as the column name, but the two are separate constants and
		''' can change independently.
		''' </summary>
		Public Const CaptionField_Valore As String = "Valore"
	End Module

End Namespace
