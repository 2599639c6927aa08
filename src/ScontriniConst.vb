' Names the Scontrino table and view, its columns and captions. A receipt points to its sales
' point, register and register operator through IDPV, IDRegCassa and IDOperatoreRegCassa. These
' IDs reuse the literals of the modules for those tables where such modules are present here. Its
' key IDScontrino is reused by ScontriniDettaglioConst. The pseudo names list the joined table
' each value comes from.
Namespace Sydadex.Base

	Public Module ScontriniConst

#Region "Table and View"
		Public Const TableName As String = "Scontrino"
		Public Const ViewName As String = "viewScontrino"
#End Region

#Region "Table Fields"
		Public Const TableField_ID As String = "IDScontrino"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_CodStato As String = "CodStato"
		''' <summary>
		''' IDPV and IDRegCassa match PuntiVenditaConst.TableField_ID and
		''' RegsCassaConst.TableField_ID exactly.
		''' </summary>
		Public Const TableField_IDPV As String = "IDPV"
		Public Const TableField_IDRegCassa As String = "IDRegCassa"
		Public Const TableField_IDOperatoreRegCassa As String = "IDOperatoreRegCassa"
		Public Const TableField_CodTessera As String = "CodTessera"
		Public Const TableField_CodClienteFatt As String = "CodClienteFatt"
		Public Const TableField_Inizio As String = "Inizio"
		Public Const TableField_Fine As String = "Fine"
		Public Const TableField_NumTransazione As String = "NumTransazione"
		Public Const TableField_NumFiscale As String = "NumFiscale"
		Public Const TableField_Totale As String = "Totale"
		Public Const TableField_Imposta As String = "Imposta"
		Public Const TableField_Resto As String = "Resto"
		Public Const TableField_NumPezzi As String = "NumPezzi"
		Public Const TableField_Elaborato As String = "Elaborato"
		Public Const TableField_IDScontrinoRef As String = "IDScontrinoRef"
		''' <summary>
		''' There are two separate export flags, FLEsportato and FLEsportatoC, each its own column.
		''' </summary>
		Public Const TableField_FLEsportato As String = "FLEsportato"
		Public Const TableField_FLEsportatoC As String = "FLEsportatoC"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_RagioneSocialeClienteFatt As String = "RagioneSocialeClienteFatt"	'JOIN ClientiFid
		Public Const TableField_DescrTipo As String = "DescrTipo"									'JOIN ScontriniTipi
		Public Const TableField_DescrStato As String = "DescrStato"									'JOIN DocVendStati
		Public Const TableField_CodPV As String = "CodPV"											'JOIN PuntoVendita
		Public Const TableField_DescrPV As String = "DescrPV"										'JOIN PuntoVendita
		Public Const TableField_CodRegCassa As String = "CodRegCassa"								'JOIN RegistratoreCassa
		''' <summary>
		''' CodOperatoreRegCassa pairs with the stored IDOperatoreRegCassa.
		''' </summary>
		Public Const TableField_CodOperatoreRegCassa As String = "CodOperatoreRegCassa"				'JOIN OperatoriRegCassa
#End Region

#Region "Fields Captions"
		Public Const CaptionField_CodClienteFatt As String = "Cod. Cliente Fatturazione"
		Public Const CaptionField_DescrTipo As String = "Tipo"
		Public Const CaptionField_DescrStato As String = "Stato"
		Public Const CaptionField_CodPV As String = "Cod. P.V."
		Public Const CaptionField_DescrPV As String = "Descr. P.V."
		Public Const CaptionField_CodRegCassa As String = "Cassa"
		Public Const CaptionField_CodOperatoreRegCassa As String = "Operatore"
		Public Const CaptionField_Inizio As String = "Inizio"
		Public Const CaptionField_Fine As String = "Fine"
		''' <summary>
		''' Data and Ora have caption constants but no TableField_ counterpart in this module.
		''' Inizio and Fine do have both.
		''' </summary>
		Public Const CaptionField_Data As String = "Data"
		Public Const CaptionField_Ora As String = "Ora"
		Public Const CaptionField_NumTransazione As String = "Numero Transazione"
		Public Const CaptionField_NumFiscale As String = "Numero Fiscale"
		Public Const CaptionField_Totale As String = "Totale"
		Public Const CaptionField_RagioneSocialeClienteFatt As String = "Cliente Fatturazione"
		Public Const CaptionField_CodTessera As String = "Tessera Fidelity"
		Public Const CaptionField_NumPezzi As String = "Pezzi"
		Public Const CaptionField_Resto As String = "Resto"
#End Region

	End Module

End Namespace
