' Names of the sales document line table and its view, their columns, and display captions, as
' compile-time string constants. A line carries IDDocVendTestata and NumRiga. It can reference
' another sales line through IDDocVendTestataRif together with NumRigaRif, and it also carries
' ArtCompostoNumRigaRif, which is paired in the view with ArtCompostoRigaRifCodTipo. The view adds
' the header's type and state, the referenced document's billing destination, receipt data and lot
' details. Member names such as TableName, NumRiga and Lotto recur in sibling modules, so each use
' needs the module qualifier.
Imports System.Data.SqlClient


Namespace Sydadex.Base

	Public Module DocVendRigheConst
		Public Const TableName As String = "DocVendRighe"
		Public Const ViewName As String = "viewDocVendRighe"

		Public Const TableField_IDDocVendTestata As String = "IDDocVendTestata"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_IDArt As String = "IDArt"
		Public Const TableField_IDLotto As String = "IDLotto"
		Public Const TableField_Descrizione As String = "Descrizione"
		''' <summary>
		''' The line stores both CodAliquotaIVA and AliquotaIVA, and the view adds DescrAliquotaIVA.
		''' </summary>
		Public Const TableField_CodAliquotaIVA As String = "CodAliquotaIVA"
		Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
		''' <summary>
		''' Pricing is held as Prezzo, Val and Perc columns for the discount and the surcharge, and
		''' PrezzoNetto as a column of its own beside them.
		''' </summary>
		Public Const TableField_Prezzo As String = "Prezzo"
		Public Const TableField_ScontoVal As String = "ScontoVal"
		Public Const TableField_ScontoPerc As String = "ScontoPerc"
		Public Const TableField_CostoAggVal As String = "CostoAggVal"
		Public Const TableField_CostoAggPerc As String = "CostoAggPerc"
		Public Const TableField_PrezzoNetto As String = "PrezzoNetto"
		Public Const TableField_PezziImballo As String = "PezziImballo"
		Public Const TableField_IDUnitaMisura As String = "IDUnitaMisura"
		Public Const TableField_Quantita As String = "Quantita"
		Public Const TableField_QtaMisura As String = "QtaMisura"
		Public Const TableField_Imponibile As String = "Imponibile"
		Public Const TableField_Imposta As String = "Imposta"
		''' <summary>
		''' IDScontrino links a line to a receipt. The Scontrino-prefixed view columns give that
		''' receipt's type, register code, transaction number, fiscal number and start.
		''' </summary>
		Public Const TableField_IDScontrino As String = "IDScontrino"
		Public Const TableField_IDDocVendTestataRif As String = "IDDocVendTestataRif"
		Public Const TableField_NumRigaRif As String = "NumRigaRif"
		Public Const TableField_ArtCompostoNumRigaRif As String = "ArtCompostoNumRigaRif"
		Public Const TableField_Nota As String = "Nota"
		''' <summary>
		''' QuantitaEvasa and QtaMisuraEvasa mirror Quantita and QtaMisura, and FLEvaso is a
		''' separate flag beside them.
		''' </summary>
		Public Const TableField_QuantitaEvasa As String = "QuantitaEvasa"
		Public Const TableField_QtaMisuraEvasa As String = "QtaMisuraEvasa"
		Public Const TableField_FLEvaso As String = "FLEvaso"
		Public Const TableField_CodOmaggio As String = "CodOmaggio"
		Public Const TableField_ValVentilazione As String = "ValVentilazione"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- VIEW View
		Public Const TableField_DocVendTestataCodTipo As String = "DocVendTestataCodTipo"
		Public Const TableField_DocVendTestataCodStato As String = "DocVendTestataCodStato"
		''' <summary>
		''' Totale is listed with the view, while Imponibile and Imposta are table columns of the
		''' line.
		''' </summary>
		Public Const TableField_Totale As String = "Totale"
		Public Const TableField_SiglaUnitaMisura As String = "SiglaUnitaMisura"
		Public Const TableField_UnitaMisuraFLImballo As String = "UnitaMisuraFLImballo"
		Public Const TableField_CodArt As String = "CodArt"
		Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
		Public Const TableField_UltimoCodiceCassa As String = "UltimoCodiceCassa"
		Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"
		Public Const TableField_CodRepCassa As String = "CodRepCassa"

		' --- DOC RIF
		Public Const TableField_DocRifCodTipo As String = "DocRifCodTipo"
		Public Const TableField_DocRifNumero As String = "DocRifNumero"
		Public Const TableField_DocRifData As String = "DocRifData"
		Public Const TableField_DocRifIDClienteFattDest As String = "DocRifIDClienteFattDest"
		Public Const TableField_DocRifClienteFattInfoExport As String = "DocRifClienteFattInfoExport"
		Public Const TableField_DocRifClienteFattDestDescr As String = "DocRifClienteFattDestDescr"
		Public Const TableField_DocRifClienteFattDestNominativo As String = "DocRifClienteFattDestNominativo"
		Public Const TableField_DocRifClienteFattDestIndirizzo As String = "DocRifClienteFattDestIndirizzo"
		Public Const TableField_DocRifClienteFattDestCitta As String = "DocRifClienteFattDestCitta"
		Public Const TableField_DocRifClienteFattDestProv As String = "DocRifClienteFattDestProv"
		Public Const TableField_DocRifClienteFattDestCAP As String = "DocRifClienteFattDestCAP"
		Public Const TableField_DocRifClienteFattDestSiglaNazione As String = "DocRifClienteFattDestSiglaNazione"
		Public Const TableField_DocRifClienteFattDestInfoExport As String = "DocRifClienteFattDestInfoExport"

		' --- SCONTRINI
		Public Const TableField_ScontrinoCodTipo As String = "ScontrinoCodTipo"
		Public Const TableField_ScontrinoCodRegCassa As String = "ScontrinoCodRegCassa"
		Public Const TableField_ScontrinoNumTransazione As String = "ScontrinoNumTransazione"
		Public Const TableField_ScontrinoNumFiscale As String = "ScontrinoNumFiscale"
		Public Const TableField_ScontrinoInizio As String = "ScontrinoInizio"

		' --- LOTTI
		Public Const TableField_Lotto As String = "Lotto"
		Public Const TableField_CodTipoLotto As String = "CodTipoLotto"
		Public Const TableField_DataLotto As String = "DataLotto"
		Public Const TableField_DataScadenzaLotto As String = "DataScadenzaLotto"

		' --- view View
		Public Const TableField_DescrAliquotaIVA As String = "DescrAliquotaIVA"
		Public Const TableField_FatturaPA_CodNatura As String = "FatturaPA_CodNatura"
		Public Const TableField_FatturaPA_RifNormativo As String = "FatturaPA_RifNormativo"
		Public Const TableField_ArtCompostoRigaRifCodTipo As String = "ArtCompostoRigaRifCodTipo"

		''' <summary>
		''' SiglaUM is a different name from SiglaUnitaMisura; both are declared, so use the one the
		''' query actually returns.
		''' </summary>
		Public Const TableField_SiglaUM As String = "SiglaUM"
		Public Const TableField_FLBtnClienteFattSoricoPrezzi As String = "FLBtnClienteFattSoricoPrezzi"

		''' <summary>
		''' The amount captions here are named Imponibile, Imposta and Totale after the columns,
		''' unlike DocTrasfMerciRigheConst, where the caption names end in Riga.
		''' </summary>
		Public Const CaptionField_CodArt As String = "Cod. Art."
		Public Const CaptionField_Descrizione As String = "Descrizione"
		Public Const CaptionField_PezziImballo As String = "Pezzi Imballo"
		Public Const CaptionField_SiglaUnitaMisura As String = "Unità Misura"
		Public Const CaptionField_AliquotaIVA As String = "Aliquota I.V.A."
		Public Const CaptionField_Prezzo As String = "Prezzo"
		Public Const CaptionField_CostoAggVal As String = "Costo Agg. Valore"
		Public Const CaptionField_CostoAggPerc As String = "Costo Agg. Percentuale"
		Public Const CaptionField_ScontoVal As String = "Sconto Valore"
		Public Const CaptionField_ScontoPerc As String = "Sconto Percentuale"
		Public Const CaptionField_PrezzoNetto As String = "Prezzo Netto"
		Public Const CaptionField_Quantita As String = "Quantità"
		Public Const CaptionField_QtaMisura As String = "Q.tà Misura"
		Public Const CaptionField_Totale As String = "Totale"
		Public Const CaptionField_Imponibile As String = "Imponibile"
		Public Const CaptionField_Imposta As String = "Imposta"
		Public Const CaptionField_Nota As String = "Nota"
		Public Const CaptionField_Lotto As String = "Lotto"
		Public Const CaptionField_DataLotto As String = "Data Lotto"
		Public Const CaptionField_DataScadenzaLotto As String = "Data Scadenza Lotto"
	End Module

End Namespace
