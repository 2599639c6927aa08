' Names the ScontrinoDettaglio table and view, its columns and captions. There is no
' TableField_ID; rows carry IDScontrino together with NumRiga, and IDScontrino, IDRepartoCassa and
' IDRaccoltaFid reuse the key literals of ScontriniConst, RepartiCassaConst and RaccolteFidConst.
' The names after the pseudo marker cover joined descriptions and a set of tender flags.
Namespace Sydadex.Base

	Public Module ScontriniDettaglioConst

#Region "Table and View"
		Public Const TableName As String = "ScontrinoDettaglio"
		Public Const ViewName As String = "viewScontrinoDettaglio"
#End Region

#Region "Table Fields"
		''' <summary>
		''' IDScontrino has the same literal as ScontriniConst.TableField_ID.
		''' </summary>
		Public Const TableField_IDScontrino As String = "IDScontrino"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_CodStato As String = "CodStato"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_Importo As String = "Importo"
		Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
		Public Const TableField_Quantita As String = "Quantita"
		Public Const TableField_Peso As String = "Peso"
		Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
		Public Const TableField_IDRepStatPV As String = "IDRepStatPV"
		Public Const TableField_CodTipoInput As String = "CodTipoInput"
		Public Const TableField_CodTipoPrezzo As String = "CodTipoPrezzo"
		Public Const TableField_CodTipoOfferta As String = "CodTipoOfferta"
		Public Const TableField_FLOffertaFid As String = "FLOffertaFid"
		Public Const TableField_Punti As String = "Punti"
		''' <summary>
		''' IDRaccoltaFid matches RaccolteFidConst.TableField_ID, and its pseudo counterpart is
		''' CodRaccoltaFidelity below.
		''' </summary>
		Public Const TableField_IDRaccoltaFid As String = "IDRaccoltaFid"
		Public Const TableField_FLFidelityImported As String = "FLFidelityImported"
		Public Const TableField_InfoDC As String = "InfoDC"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_DataInserimento As String = "DataInserimento"	'JOIN Scontrino
		Public Const TableField_DataModifica As String = "DataModifica"			'JOIN Scontrino
		Public Const TableField_IDArt As String = "IDArt"
		''' <summary>
		''' CodRepartoCassa and DescrRepartoCassa describe the row's IDRepartoCassa, and both have
		''' captions.
		''' </summary>
		Public Const TableField_CodRepartoCassa As String = "CodRepartoCassa"
		Public Const TableField_DescrRepartoCassa As String = "DescrRepartoCassa"
		Public Const TableField_CodRaccoltaFidelity As String = "CodRaccoltaFidelity"
		Public Const TableField_DescrStato As String = "DescrStato"				'JOIN DocVendStati
		Public Const TableField_DescrTipo As String = "DescrTipo"				'JOIN ScontriniTipi
		''' <summary>
		''' CodTender and the FLTender flags have no join notes and no captions.
		''' </summary>
		Public Const TableField_CodTender As String = "CodTender"
		Public Const TableField_FLTenderContanti As String = "FLTenderContanti"
		Public Const TableField_FLTenderElettronico As String = "FLTenderElettronico"
		Public Const TableField_FLTenderBuonoPasto As String = "FLTenderBuonoPasto"
		Public Const TableField_FLTenderBuonoPastoElettronico As String = "FLTenderBuonoPastoElettronico"
		''' <summary>
		''' The value breaks the pattern of the member name. TableField_FLTenderBuonoSconto holds
		''' "TenderFLBuonoSconto", unlike the four FLTender names above, so the column string must
		''' be taken from the constant.
		''' </summary>
		Public Const TableField_FLTenderBuonoSconto As String = "TenderFLBuonoSconto"
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		Public Const CaptionField_Importo As String = "Importo"
		Public Const CaptionField_AliquotaIVA As String = "Aliquota I.V.A."
		''' <summary>
		''' Quantita is labelled with the abbreviation "Q.tà".
		''' </summary>
		Public Const CaptionField_Quantita As String = "Q.tà"
		Public Const CaptionField_Peso As String = "Peso"
		Public Const CaptionField_CodRepartoCassa As String = "Cod. Reparto Cassa"
		Public Const CaptionField_DescrRepartoCassa As String = "Descr. Reparto Cassa"
		Public Const CaptionField_CodRaccoltaFidelity As String = "Raccolta Fidelity"
		Public Const CaptionField_DescrStato As String = "Stato"
		Public Const CaptionField_DescrTipo As String = "Tipo"
#End Region

	End Module

End Namespace
