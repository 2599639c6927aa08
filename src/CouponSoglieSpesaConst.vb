' Names of the tables, views and columns for coupon spending thresholds, plus the captions for
' them, held as compile-time string constants so callers refer to a symbol instead of retyping
' literal text.
Namespace Sydadex.Base

	''' <summary>
	'''  Costante della classe Coupon Soglie Spesa
	''' </summary>
	Public Module CouponSoglieSpesaConst
		Public Const TableName As String = "Coupon_SoglieSpesa"
		Public Const ViewName As String = "viewCoupon_SoglieSpesa"

		''' <summary>
		''' This has the same text as CouponsConst.TableField_ID, so the threshold rows and the
		''' coupon table use the same name for the coupon identifier column.
		''' </summary>
		Public Const TableField_IDCoupon As String = "IDCoupon"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_Valore As String = "Valore"

		' --- SOGLIE EMISSIONE
		Public Const TableField_FLObbligatorio As String = "FLObbligatorio"

		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- View
		Public Const TableField_CodCoupon As String = "CodCoupon"
		Public Const TableField_DescrTipo As String = "DescrTipo"

		Public Const CaptionField_Valore As String = "Valore"
		Public Const CaptionField_DescrTipo As String = "Tipo"
		Public Const CaptionField_FLObbligatorio As String = "Obbligatorio"
	End Module

End Namespace
