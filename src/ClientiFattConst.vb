' Holds string constants for the ClienteFatturazione table, its view, its columns and a set of
' captions, so other code can use these names instead of literals. The constants come in three
' groups: the table's column names, a further group of column names after a separator, and caption
' texts. Each caption member ends with the same suffix as a column constant, such as Codice or
' RagioneSociale. Every member is a Const, so its value is copied into each calling assembly at
' compile time, and renaming a column here needs a rebuild of every caller.
Namespace Sydadex.Base
	Public Module ClientiFattConst

		'--------------------------
		Public Const TableName As String = "ClienteFatturazione"
		''' <summary>
		''' TableName and ViewName hold different strings, so each caller must choose which object
		''' it targets. Other modules in this namespace also declare TableName, ViewName and
		''' TableField_ID, and Visual Basic promotes module members to namespace scope, so
		''' unqualified references are ambiguous and must be prefixed with the module name.
		''' </summary>
		Public Const ViewName As String = "viewClienteFatturazione"

		'--------------------------
		Public Const TableField_ID As String = "IDClienteFatt"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_RagioneSociale As String = "RagioneSociale"
		Public Const TableField_Cognome As String = "Cognome"
		Public Const TableField_Indirizzo As String = "Indirizzo"
		Public Const TableField_Citta As String = "Citta"
		Public Const TableField_Provincia As String = "Provincia"
		Public Const TableField_CAP As String = "CAP"
		Public Const TableField_IDNazione As String = "IDNazione"
		Public Const TableField_PartitaIVA As String = "PartitaIVA"
		Public Const TableField_CodiceFiscale As String = "CodiceFiscale"
		Public Const TableField_Telefono As String = "Telefono"
		Public Const TableField_Telefono2 As String = "Telefono2"
		Public Const TableField_Telefono3 As String = "Telefono3"
		Public Const TableField_IndirizzoEMail As String = "IndirizzoEMail"
		Public Const TableField_IDAssortimentoArt As String = "IDAssortimentoArt"
		Public Const TableField_IDSchemaPagClienteFatt As String = "IDSchemaPagClienteFatt"
		''' <summary>
		''' Same string as ClusterPrezziConst.TableField_ID.
		''' </summary>
		Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"
		Public Const TableField_CodPrezzo As String = "CodPrezzo"
		Public Const TableField_ScontoPerc As String = "ScontoPerc"
		Public Const TableField_FLSoloOrdini As String = "FLSoloOrdini"
		Public Const TableField_FLExportListinoArt As String = "FLExportListinoArt"
		Public Const TableField_FLEsportato As String = "FLEsportato"
		Public Const TableField_FatturaPA_CodTipo As String = "FatturaPA_CodTipo"
		Public Const TableField_FatturaPA_IDNazione As String = "FatturaPA_IDNazione"
		Public Const TableField_FatturaPA_Codice As String = "FatturaPA_Codice"
		Public Const TableField_FatturaPA_CodEsigibilitaIVA As String = "FatturaPA_CodEsigibilitaIVA"
		Public Const TableField_FatturaPA_IndirizzoPEC As String = "FatturaPA_IndirizzoPEC"
		Public Const TableField_Portale_FLEnable As String = "Portale_FLEnable"
		Public Const TableField_Portale_Password As String = "Portale_Password"
		Public Const TableField_Portale_CodLingua As String = "Portale_CodLingua"
		Public Const TableField_IDPrioritaOrdini As String = "IDPrioritaOrdini"
		Public Const TableField_DocVendExport_CodTipo As String = "DocVendExport_CodTipo"
		Public Const TableField_DocVendExport_Path As String = "DocVendExport_Path"
		Public Const TableField_DocVendExport_IDArtTipoCodAlt As String = "DocVendExport_IDArtTipoCodAlt"
		Public Const TableField_FLPrezziNettoIVA As String = "FLPrezziNettoIVA"
		Public Const TableField_FLDocVendCreaNoteRif As String = "FLDocVendCreaNoteRif"
		Public Const TableField_CodTipoStampaDDT As String = "CodTipoStampaDDT"
		Public Const TableField_InfoExport As String = "InfoExport"
		Public Const TableField_IDAgente As String = "IDAgente"
		Public Const TableField_NotaAllergie As String = "NotaAllergie"
		Public Const TableField_NotaDocVend As String = "NotaDocVend"
		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		Public Const TableField_FLScadenzePagamentoAperte As String = "FLScadenzePagamentoAperte"

		'---------------------------
		Public Const TableField_SiglaNazione As String = "SiglaNazione"
		Public Const TableField_FatturaPA_SiglaNazione As String = "FatturaPA_SiglaNazione"
		Public Const TableField_Nominativo As String = "Nominativo"
		Public Const TableField_IndirizzoCompleto As String = "IndirizzoCompleto"
		Public Const TableField_CodClusterPrezzi As String = "CodClusterPrezzi"


		'-----------------
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_RagioneSociale As String = "Ragione Sociale"
		Public Const CaptionField_Cognome As String = "Cognome"
		Public Const CaptionField_PartitaIVA As String = "Partita I.V.A."
		Public Const CaptionField_CodiceFiscale As String = "Codice Fiscale"
		Public Const CaptionField_Nominativo As String = "Nominativo"

	End Module
End Namespace
