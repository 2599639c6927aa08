Namespace Sydadex.Base

	''' <summary>
	''' RepartoStatSede has no store column. RepartoStatPV rows point here through IDRepStatSede,
	''' and receipt lines reach it only through IDRepStatPV.
	''' </summary>
	Public Module RepartiStatSedeConst

#Region "Table and View"
		''' <summary>
		''' Nome della Tabella
		''' </summary>
		Public Const TableName As String = "RepartoStatSede"
		''' <summary>
		''' Nome della Vista
		''' </summary>
		Public Const ViewName As String = "viewRepartoStatSede"
#End Region

#Region "Table Fields"
		''' <summary>
		''' Campo "ID" nella tabella / vista ("IDRepStatSede") %%Mapped%%
		''' </summary>
		Public Const TableField_ID As String = "IDRepStatSede"
		''' <summary>
		''' Campo "Codice" nella tabella / vista ("Codice") %%Mapped%%
		''' </summary>
		Public Const TableField_Codice As String = "Codice"
		''' <summary>
		''' Campo "Descrizione" nella tabella / vista ("Descrizione") %%Mapped%%
		''' </summary>
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
#End Region

	End Module

End Namespace
