' Defines the name strings for ClienteFatturazione_ScadenzarioPagamenti_Testata and its view.
' These cover the ID column, the client link with its code and name, the date and amount, the paid
' and to-pay amounts with FLPagata, and their captions.
Namespace Sydadex.Base
	Public Module ClientiFattScadenzePagTestateConst

		'--------------------------
		Public Const TableName As String = "ClienteFatturazione_ScadenzarioPagamenti_Testata"
		Public Const ViewName As String = "viewClienteFatturazione_ScadenzarioPagamenti_Testata"

		'--------------------------
		Public Const TableField_ID As String = "IDClienteFattScadenzaPagTestata"
		Public Const TableField_IDClienteFatt As String = "IDClienteFatt"
		Public Const TableField_CodClienteFatt As String = "CodClienteFatt"
		Public Const TableField_NominativoClienteFatt As String = "NominativoClienteFatt"
		Public Const TableField_Data As String = "Data"
		Public Const TableField_Importo As String = "Importo"

		Public Const TableField_ImportoPagato As String = "ImportoPagato"
		Public Const TableField_ImportoPagare As String = "ImportoPagare"
		Public Const TableField_FLPagata As String = "FLPagata"


		'-----------------
		Public Const CaptionField_NominativoClienteFatt As String = "Cliente"
		Public Const CaptionField_Data As String = "Data"
		Public Const CaptionField_Importo As String = "Importo Rata"
		Public Const CaptionField_ImportoPagato As String = "Importo Pagato"
		Public Const CaptionField_ImportoPagare As String = "Importo Pagare"
		Public Const CaptionField_FLPagata As String = "Pagata"

	End Module
End Namespace
