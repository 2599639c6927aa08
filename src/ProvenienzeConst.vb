' Names the Provenienza table, its four columns and captions for Codice and Descrizione only. The
' key column follows the ID-plus-table pattern (IDProvenienza).
Namespace Sydadex.Base

	Public Module ProvenienzeConst

#Region "Table"
		Public Const TableName As String = "Provenienza"
#End Region

#Region "Table Fields"
		Public Const TableField_ID As String = "IDProvenienza"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
#End Region

	End Module

End Namespace
