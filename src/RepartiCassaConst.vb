' Names the RepartiCassa table and view, its columns and captions. IDBancoBilancia is stored, and
' its description comes through the pseudo DescrBancoBilancia name, which is the only pseudo name
' in the module.
Namespace Sydadex.Base

	Public Module RepartiCassaConst

#Region "Table and View"
		Public Const TableName As String = "RepartiCassa"
		Public Const ViewName As String = "viewRepartiCassa"
#End Region

#Region "Table Fields"
		''' <summary>
		''' The key literal IDRepartoCassa reappears as a column in ScontriniDettaglioConst.
		''' </summary>
		Public Const TableField_ID As String = "IDRepartoCassa"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
		Public Const TableField_PercMargine As String = "PercMargine"
		''' <summary>
		''' FLDefault and FLTabacchi are flag columns and have no captions.
		''' </summary>
		Public Const TableField_FLDefault As String = "FLDefault"
		Public Const TableField_FLTabacchi As String = "FLTabacchi"
		Public Const TableField_IDBancoBilancia As String = "IDBancoBilancia"
		''' <summary>
		''' CodiceCassa is a separate column from Codice, and only Codice has a caption.
		''' </summary>
		Public Const TableField_CodiceCassa As String = "CodiceCassa"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_DescrBancoBilancia As String = "DescrBancoBilancia"
#End Region

#Region "Fields Captions"
		''' <summary>
		''' The caption set covers the columns meant for display, including the pseudo
		''' DescrBancoBilancia but not IDBancoBilancia or CodiceCassa.
		''' </summary>
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		Public Const CaptionField_AliquotaIVA As String = "Aliquota I.V.A."
		Public Const CaptionField_PercMargine As String = "% Margine"
		Public Const CaptionField_DescrBancoBilancia As String = "Banco Bilancia"
#End Region

	End Module

End Namespace
