' Names of the table, view and columns for VAT summary rows, as string constants. Each row carries
' IDDocVendTestata and IDAliquotaIVA together with Imponibile, Imposta and Totale.
Namespace Sydadex.Base

	Public Module DocVendRiepiloghiIVAConst
		Public Const TableName As String = "DocVendRiepilogoIVA"
		Public Const ViewName As String = "viewDocVendRiepilogoIVA"

		Public Const TableField_IDDocVendTestata As String = "IDDocVendTestata"
		Public Const TableField_IDAliquotaIVA As String = "IDAliquotaIVA"
		Public Const TableField_Imponibile As String = "Imponibile"
		Public Const TableField_Imposta As String = "Imposta"
		Public Const TableField_Totale As String = "Totale"

		Public Const TableField_FLEsportato As String = "FLEsportato"

		' --- view View
		Public Const TableField_CodAliquota As String = "CodAliquota"
		Public Const TableField_DescrAliquotaIVA As String = "DescrAliquotaIVA"
		Public Const TableField_Aliquota As String = "Aliquota"

		''' <summary>
		''' These two names are also declared in DocVendRigheConst, so VAT summary rows and sales
		''' lines expose these fields under identical column names.
		''' </summary>
		Public Const TableField_FatturaPA_CodNatura As String = "FatturaPA_CodNatura"
		Public Const TableField_FatturaPA_RifNormativo As String = "FatturaPA_RifNormativo"
	End Module

End Namespace
