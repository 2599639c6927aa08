' Names the RegistratoreCassa_RiepilogoIVA table and view. Its rows point to a
' RegistratoreCassa_EOD row through IDRegCassaEOD, the same literal as
' RegsCassaEODConst.TableField_ID, and carry Aliquota, Imponibile, Imposta and Totale. Captions
' are defined only for those four amounts.
Namespace Sydadex.Base

	Public Module RegCassaRiepiloghiIVAConst

#Region "Table and View"
		Public Const TableName As String = "RegistratoreCassa_RiepilogoIVA"
		Public Const ViewName As String = "viewRegistratoreCassa_RiepilogoIVA"
#End Region

#Region "Table Fields"
		Public Const TableField_ID As String = "IDRegCassaRiepilogoIVA"
		Public Const TableField_IDRegCassaEOD As String = "IDRegCassaEOD"
		Public Const TableField_Aliquota As String = "Aliquota"
		Public Const TableField_Imponibile As String = "Imponibile"
		Public Const TableField_Imposta As String = "Imposta"
		Public Const TableField_Totale As String = "Totale"
		Public Const TableField_FLEsportato As String = "FLEsportato"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_IDPV As String = "IDPV"								'JOIN RegistratoreCassa_EOD
		Public Const TableField_CodPV As String = "CodPV"							'JOIN RegistratoreCassa_EOD
		Public Const TableField_CodRegCassa As String = "CodRegCassa"				'JOIN RegistratoreCassa_EOD
		Public Const TableField_NumChiusura As String = "NumChiusura"				'JOIN RegistratoreCassa_EOD
		Public Const TableField_Data As String = "Data"								'JOIN RegistratoreCassa_EOD
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Aliquota As String = "Aliquota"
		Public Const CaptionField_Imponibile As String = "Imponibile"
		Public Const CaptionField_Imposta As String = "Imposta"
		Public Const CaptionField_Totale As String = "Totale"
#End Region

	End Module

End Namespace
