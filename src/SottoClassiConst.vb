' Names the SottoClasse table and view, its columns and captions. Each row points to a class
' through IDClasse, and the codes of that class and of its category are listed after the pseudo
' marker.
Namespace Sydadex.Base

	Public Module SottoClassiConst

#Region "Table and View"
		Public Const TableName As String = "SottoClasse"
		Public Const ViewName As String = "viewSottoClasse"
#End Region

#Region "Table Fields"
		Public Const TableField_ID As String = "IDSottoClasse"
		''' <summary>
		''' IDClasse is the stored link, and its code appears only as the pseudo CodClasse.
		''' </summary>
		Public Const TableField_IDClasse As String = "IDClasse"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_CodCategoria As String = "CodCategoria"		' JOIN Classi
		Public Const TableField_CodClasse As String = "CodClasse"
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		Public Const CaptionField_Nota As String = "Nota"
#End Region

	End Module

End Namespace
