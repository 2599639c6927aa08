' Names the RegistratoreCassa_EOD table and view, its columns and captions. Each row points to a
' register through IDRegCassa and is in turn referenced by RegCassaRiepiloghiIVAConst through
' IDRegCassaEOD. Several names after the pseudo marker are listed as values taken from Scontrini
' rows.
Namespace Sydadex.Base

	Public Module RegsCassaEODConst

#Region "Table and View"
		Public Const TableName As String = "RegistratoreCassa_EOD"
		Public Const ViewName As String = "viewRegistratoreCassa_EOD"
#End Region

#Region "Table Fields"
		''' <summary>
		''' The same literal is the foreign-key column of RegCassaRiepiloghiIVAConst.
		''' </summary>
		Public Const TableField_ID As String = "IDRegCassaEOD"
		''' <summary>
		''' IDRegCassa has the same literal as RegsCassaConst.TableField_ID.
		''' </summary>
		Public Const TableField_IDRegCassa As String = "IDRegCassa"
		Public Const TableField_NumChiusura As String = "NumChiusura"
		Public Const TableField_Data As String = "Data"
		Public Const TableField_Corrispettivo As String = "Corrispettivo"
		Public Const TableField_Progressivo As String = "Progressivo"
		Public Const TableField_ValAnnulli As String = "ValAnnulli"
		Public Const TableField_ValResi As String = "ValResi"
		Public Const TableField_ValSconti As String = "ValSconti"
		Public Const TableField_NumTransAbortite As String = "NumTransAbortite"
		Public Const TableField_ValTransAbortite As String = "ValTransAbortite"
		Public Const TableField_CodStatoTrasm As String = "CodStatoTrasm"
		Public Const TableField_IDTrasm As String = "IDTrasm"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_IDPV As String = "IDPV"									'JOIN RegistratoreCassa
		''' <summary>
		''' FLEsportato has no join note. The same literal is a stored column in
		''' RegCassaRiepiloghiIVAConst and ScontriniConst.
		''' </summary>
		Public Const TableField_FLEsportato As String = "FLEsportato"
		Public Const TableField_CodPV As String = "CodPV"								'JOIN RegistratoreCassa
		Public Const TableField_CodRegCassa As String = "CodRegCassa"					'JOIN RegistratoreCassa
		Public Const TableField_DescrStatoTrasm As String = "DescrStatoTrasm"			'JOIN DocVendStati
		Public Const TableField_NumScontrini As String = "NumScontrini"					'JOIN Scontrini
		''' <summary>
		''' Member names and column strings differ here. TableField_PuntiErogati holds
		''' "PuntiFidErogati" and TableField_PuntiSpesi holds "PuntiFidSpesi", so only the value can
		''' be used as the column name.
		''' </summary>
		Public Const TableField_PuntiErogati As String = "PuntiFidErogati"				'FROM Scontrini
		Public Const TableField_PuntiSpesi As String = "PuntiFidSpesi"					'FROM Scontrini
#End Region

#Region "Fields Captions"
		''' <summary>
		''' CodRegCassa is labelled "Cassa", the same text as
		''' ScontriniConst.CaptionField_CodRegCassa.
		''' </summary>
		Public Const CaptionField_CodRegCassa As String = "Cassa"
		Public Const CaptionField_NumChiusura As String = "Num. Chiusura"
		Public Const CaptionField_Data As String = "Data"
		Public Const CaptionField_Corrispettivo As String = "Corrispettivo"
		Public Const CaptionField_Progressivo As String = "Progressivo"
		Public Const CaptionField_ValAnnulli As String = "Val. Annulli"
		Public Const CaptionField_ValResi As String = "Val. Resi"
		Public Const CaptionField_ValSconti As String = "Val. Sconti"
		Public Const CaptionField_NumTransAbortite As String = "Num. Transazioni Abortite"
		Public Const CaptionField_ValTransAbortite As String = "Val. Transazioni Abortite"
		Public Const CaptionField_DescrStatoTrasm As String = "Stato Trasmissione"
		Public Const CaptionField_IDTrasm As String = "ID Trasmissione"
#End Region

	End Module

End Namespace
