' String constants for the PuntoVendita table, its view, its columns and a set of display
' captions. The Table Fields region mixes stored columns with names listed under the Campi Pseudo
' marker, which per that marker are computed when a row is read rather than stored. The key string
' IDPV is reused verbatim as a column in other modules here (calendar, registers, receipts), so
' changing it here does not change those copies. Captions exist for only part of the columns.
Namespace Sydadex.Base

	Public Module PuntiVenditaConst

#Region "Table and View"
		Public Const TableName As String = "PuntoVendita"
		''' <summary>
		''' TableName and ViewName are distinct strings. Members listed after the pseudo marker are
		''' only meaningful where the view, not the table, is read.
		''' </summary>
		Public Const ViewName As String = "viewPuntoVendita"
#End Region

#Region "Table Fields"
		''' <summary>
		''' The key is "IDPV", not the table name with an ID prefix. The same literal appears in
		''' PuntoVenditaCalendarioConst, RegsCassaConst, ScontriniConst and others.
		''' </summary>
		Public Const TableField_ID As String = "IDPV"
		Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_CodChiusuraSettimanale As String = "CodChiusuraSettimanale"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_RagioneSociale As String = "RagioneSociale"
		Public Const TableField_CittaRegistroImprese As String = "CittaRegistroImprese"
		Public Const TableField_NumRegistrazioneCCIAA As String = "NumRegistrazioneCCIAA"
		Public Const TableField_CapitaleSociale As String = "CapitaleSociale"
		''' <summary>
		''' The Sede columns (address, CAP, city, nation ID, province) have a parallel Attivita set
		''' below. Both sets must be kept in step when a column is added to one of them.
		''' </summary>
		Public Const TableField_IndirizzoSede As String = "IndirizzoSede"
		Public Const TableField_CAPSede As String = "CAPSede"
		Public Const TableField_CittaSede As String = "CittaSede"
		Public Const TableField_IDNazioneSede As String = "IDNazioneSede"
		Public Const TableField_ProvinciaSede As String = "ProvinciaSede"
		Public Const TableField_PartitaIVA As String = "PartitaIVA"
		Public Const TableField_CodiceFiscale As String = "CodiceFiscale"
		Public Const TableField_CAPAttivita As String = "CAPAttivita"
		Public Const TableField_IndirizzoAttivita As String = "IndirizzoAttivita"
		Public Const TableField_ProvinciaAttivita As String = "ProvinciaAttivita"
		Public Const TableField_CittaAttivita As String = "CittaAttivita"
		Public Const TableField_IDNazioneAttivita As String = "IDNazioneAttivita"
		Public Const TableField_DataAttivazione As String = "DataAttivazione"
		Public Const TableField_DataDisattivazione As String = "DataDisattivazione"
		Public Const TableField_UltimaDataImportDocVend As String = "UltimaDataImportDocVend"
		Public Const TableField_IndirizzoEMail As String = "IndirizzoEMail"
		''' <summary>
		''' The five FatturaPA_ columns form one group. FatturaPA_IDNazione is paired with the
		''' FatturaPA_SiglaNazione name listed after the pseudo marker.
		''' </summary>
		Public Const TableField_FatturaPA_FLAbilitaExport As String = "FatturaPA_FLAbilitaExport"
		Public Const TableField_FatturaPA_IDNazione As String = "FatturaPA_IDNazione"
		Public Const TableField_FatturaPA_Codice As String = "FatturaPA_Codice"
		Public Const TableField_FatturaPA_CodRegimeFiscale As String = "FatturaPA_CodRegimeFiscale"
		Public Const TableField_FatturaPA_ProgressivoInvio As String = "FatturaPA_ProgressivoInvio"
		Public Const TableField_FLAbilitaInsDocVend As String = "FLAbilitaInsDocVend"
		Public Const TableField_FLCorrispettiviVentilazioneIVA As String = "FLCorrispettiviVentilazioneIVA"
		''' <summary>
		''' Six DocVendSuffisso columns, one per document kind named in the suffix: DDT, FattAcc,
		''' FattDiff, NotaCredito, ResoMerci and Preventivo.
		''' </summary>
		Public Const TableField_DocVendSuffissoDDT As String = "DocVendSuffissoDDT"
		Public Const TableField_DocVendSuffissoFattAcc As String = "DocVendSuffissoFattAcc"
		Public Const TableField_DocVendSuffissoFattDiff As String = "DocVendSuffissoFattDiff"
		Public Const TableField_DocVendSuffissoNotaCredito As String = "DocVendSuffissoNotaCredito"
		Public Const TableField_DocVendSuffissoResoMerci As String = "DocVendSuffissoResoMerci"
		Public Const TableField_DocVendSuffissoPreventivo As String = "DocVendSuffissoPreventivo"
		Public Const TableField_FLCheckDCMancanti As String = "FLCheckDCMancanti"
		Public Const TableField_DataModifica As String = "DataModifica"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		''' <summary>
		''' DescrClusterPrezzi, DescrModelloCasse and DescrModelloBilance sit above the pseudo
		''' marker, unlike the Sigla names further down. Only these three Descr names, among the
		''' model and cluster columns, have captions.
		''' </summary>
		Public Const TableField_DescrClusterPrezzi As String = "DescrClusterPrezzi"
		Public Const TableField_DescrModelloCasse As String = "DescrModelloCasse"
		Public Const TableField_DescrModelloBilance As String = "DescrModelloBilance"
		Public Const TableField_CodModelloCasse As String = "CodModelloCasse"
		Public Const TableField_CodModelloBilance As String = "CodModelloBilance"
		Public Const TableField_CodModelloEtichette As String = "CodModelloEtichette"
		Public Const TableField_ECommDataInvioVariazioni As String = "ECommDataInvioVariazioni"
		Public Const TableField_ECommDataRicezioneOrdini As String = "ECommDataRicezioneOrdini"
		Public Const TableField_FLMagEsterno As String = "FLMagEsterno"
		Public Const TableField_FLDeposito As String = "FLDeposito"
		Public Const TableField_TPVariazioniCodVersione As String = "TPVariazioniCodVersione"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_FatturaPA_SiglaNazione As String = "FatturaPA_SiglaNazione"	'JOIN Nazioni
		Public Const TableField_SiglaNazioneSede As String = "SiglaNazioneSede"		'JOIN Nazioni
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		''' <summary>
		''' The member is named RagioneSociale1, while the column constant is
		''' TableField_RagioneSociale. Code that refers to the caption by name must use the 1
		''' suffix.
		''' </summary>
		Public Const CaptionField_RagioneSociale1 As String = "Ragione Sociale"
		Public Const CaptionField_IndirizzoSede As String = "Indirizzo Sede"
		Public Const CaptionField_CAPSede As String = "C.A.P. Sede"
		Public Const CaptionField_CittaSede As String = "Città Sede"
		Public Const CaptionField_ProvinciaSede As String = "Provincia Sede"
		Public Const CaptionField_PartitaIVA As String = "Partita I.V.A."
		Public Const CaptionField_CodiceFiscale As String = "Codice Fiscale"
		''' <summary>
		''' Attivita captions carry no qualifier ("C.A.P.", "Indirizzo", "Prov.", "Città"), while
		''' the Sede captions append "Sede". Two adjacent grid columns therefore stay
		''' distinguishable.
		''' </summary>
		Public Const CaptionField_CAPAttivita As String = "C.A.P."
		Public Const CaptionField_IndirizzoAttivita As String = "Indirizzo"
		Public Const CaptionField_ProvinciaAttivita As String = "Prov."
		Public Const CaptionField_CittaAttivita As String = "Città"
		Public Const CaptionField_DescrClusterPrezzi As String = "Cluster Prezzi"
		Public Const CaptionField_DescrModelloCasse As String = "Modello Casse"
		Public Const CaptionField_DescrModelloBilance As String = "Modello Bilance"
#End Region

	End Module

End Namespace
