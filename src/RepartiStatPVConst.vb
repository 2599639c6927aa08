Namespace Sydadex.Base

	''' <summary>
	''' Store-level statistical departments are tied to a store by IDPV and to a RepartoStatSede row
	''' by IDRepStatSede. That string equals RepartiStatSedeConst.TableField_ID. No view name is
	''' declared.
	''' </summary>
	Public Module RepartiStatPVConst

#Region "Table"
		''' <summary>
		''' Nome della Tabella
		''' </summary>
		Public Const TableName As String = "RepartoStatPV"
#End Region

#Region "Table Fields"
		''' <summary>
		''' Campo "ID" nella tabella / vista ("IDRepStatPV") %%Mapped%%
		''' </summary>
		Public Const TableField_ID As String = "IDRepStatPV"
		''' <summary>
		''' Campo "ID Punto Vendita" nella tabella / vista ("IDPV") %%Mapped%%
		''' </summary>
		Public Const TableField_IDPV As String = "IDPV"
		''' <summary>
		''' Campo "Rep. Stat. Sede" nella tabella / vista ("IDRepStatSede") %%Mapped%%
		''' </summary>
		Public Const TableField_IDRepStatSede As String = "IDRepStatSede"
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
