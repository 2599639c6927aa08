Namespace Sydadex.Base

	''' <summary>
	''' Each production department is tied to a single store through IDPV. CodPV and DescrPV come
	''' from the PuntoVendita join and exist only in the view.
	''' </summary>
	Public Module RepartiProdConst

#Region "Table and View"
		''' <summary>
		''' Nome della Tabella
		''' </summary>
		Public Const TableName As String = "RepartoProduzione"
		''' <summary>
		''' Nome della Vista
		''' </summary>
		Public Const ViewName As String = "viewRepartoProduzione"
#End Region

#Region "Table Fields"
		''' <summary>
		''' Campo "ID" nella tabella / vista ("IDRepProd") %%Mapped%%
		''' </summary>
		Public Const TableField_ID As String = "IDRepProd"
		''' <summary>
		''' Campo "ID Punto Vendita" nella tabella / vista ("IDPV") %%Mapped%%
		''' </summary>
		Public Const TableField_IDPV As String = "IDPV"
		''' <summary>
		''' Campo "Codice" nella tabella / vista ("Codice") %%Mapped%%
		''' </summary>
		Public Const TableField_Codice As String = "Codice"
		''' <summary>
		''' Campo "Descrizione" nella tabella / vista ("Descrizione") %%Mapped%%
		''' </summary>
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_CodPV As String = "CodPV"					'JOIN PuntoVendita
		Public Const TableField_DescrPV As String = "DescrPV"				'JOIN PuntoVendita
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		''' <summary>
		''' These captions use "PV" without dots, unlike the "P.V." used in ScontriniConst.
		''' </summary>
		Public Const CaptionField_CodPV As String = "Cod. PV"
		Public Const CaptionField_DescrPV As String = "Descr. PV"
#End Region

	End Module

End Namespace
