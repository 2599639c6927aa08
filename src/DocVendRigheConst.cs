/*
 * Holds the identifiers used to read and write sales-document lines as compile-time string
 * constants. They are grouped as the table and view names, the base-table columns, the extra
 * columns and aliases carried by view rows, the lot columns from viewLottiGiacenze_1DocVendRighe,
 * and grid captions. Nothing here runs, and callers reach each value through the type name. C#
 * inlines const values into every assembly that uses them, so a changed value takes effect
 * elsewhere only after those assemblies are rebuilt.
 */
namespace Sydadex.Base;

public class DocVendRigheConst
{
  /// <summary>
  /// TableName and ViewName are distinct objects; going by the section headings below, the names in
  /// the view and alias sections are present in view rows but are not columns of the base table.
  /// </summary>
  public const string TableName = "DocVendRighe";
  public const string ViewName = "viewDocVendRighe";

  // Colonne tabella DocVendRighe

  public const string TableField_IDDocVendTestata = "IDDocVendTestata";
  public const string TableField_NumRiga = "NumRiga";
  public const string TableField_CodTipo = "CodTipo";
  public const string TableField_IDArt = "IDArt";
  public const string TableField_IDLotto = "IDLotto";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_CodAliquotaIVA = "CodAliquotaIVA";
  public const string TableField_AliquotaIVA = "AliquotaIVA";
  /// <summary>
  /// Each adjustment comes as a value/percentage pair (ScontoVal/ScontoPerc,
  /// CostoAggVal/CostoAggPerc); these constants only name the columns, and nothing in this class
  /// derives PrezzoNetto from them.
  /// </summary>
  public const string TableField_Prezzo = "Prezzo";
  public const string TableField_ScontoVal = "ScontoVal";
  public const string TableField_ScontoPerc = "ScontoPerc";
  public const string TableField_CostoAggVal = "CostoAggVal";
  public const string TableField_CostoAggPerc = "CostoAggPerc";
  public const string TableField_PrezzoNetto = "PrezzoNetto";
  public const string TableField_PezziImballo = "PezziImballo";
  public const string TableField_IDUnitaMisura = "IDUnitaMisura";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_QtaMisura = "QtaMisura";
  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_IDScontrino = "IDScontrino";
  public const string TableField_IDDocVendTestataRif = "IDDocVendTestataRif";
  public const string TableField_NumRigaRif = "NumRigaRif";
  public const string TableField_ArtCompostoNumRigaRif = "ArtCompostoNumRigaRif";
  public const string TableField_Nota = "Nota";
  public const string TableField_QuantitaEvasa = "QuantitaEvasa";
  public const string TableField_QtaMisuraEvasa = "QtaMisuraEvasa";
  public const string TableField_FLEvaso = "FLEvaso";
  public const string TableField_CodOmaggio = "CodOmaggio";
  public const string TableField_ValVentilazione = "ValVentilazione";  // Colonna calcolata in Scontr_InsertNuovaRiga e poi salvata su DB ... non è calcolata qui !!

  /// <summary>
  /// TimeStampCol is kept apart from the data columns, and the same name is declared in the table
  /// classes for FatturaPA_Testata, FatturaPA_Pagamento, FatturaPA_Riga, DocTrasfMerciTestata and
  /// DocTrasfMerciRighe.
  /// </summary>
  public const string TableField_TimeStampCol = "TimeStampCol";

  // Colonne da ViewDocVendTestate + Alias aggiunti

  public const string TableField_DocVendTestataCodTipo = "DocVendTestataCodTipo";
  public const string TableField_DocVendTestataCodStato = "DocVendTestataCodStato";
  public const string TableField_Totale = "Totale";
  public const string TableField_SiglaUnitaMisura = "SiglaUnitaMisura";
  public const string TableField_UnitaMisuraFLImballo = "UnitaMisuraFLImballo";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_CodTipoVendArt = "CodTipoVendArt";
  public const string TableField_UltimoCodiceCassa = "UltimoCodiceCassa";
  public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo";
  public const string TableField_CodRepCassa = "CodRepCassa";
  /// <summary>
  /// The DocRif and Scontrino groups follow the same pattern, one prefix per group, so
  /// DocRifCodTipo and ScontrinoCodTipo can stand in one row beside the plain CodTipo.
  /// </summary>
  public const string TableField_DocRifCodTipo = "DocRifCodTipo";
  public const string TableField_DocRifNumero = "DocRifNumero";
  public const string TableField_DocRifData = "DocRifData";
  public const string TableField_DocRifIDClienteFattDest = "DocRifIDClienteFattDest";
  public const string TableField_DocRifClienteFattInfoExport = "DocRifClienteFattInfoExport";
  public const string TableField_DocRifClienteFattDestDescr = "DocRifClienteFattDestDescr";
  public const string TableField_DocRifClienteFattDestNominativo = "DocRifClienteFattDestNominativo";
  public const string TableField_DocRifClienteFattDestIndirizzo = "DocRifClienteFattDestIndirizzo";
  public const string TableField_DocRifClienteFattDestCitta = "DocRifClienteFattDestCitta";
  public const string TableField_DocRifClienteFattDestProv = "DocRifClienteFattDestProv";
  public const string TableField_DocRifClienteFattDestCAP = "DocRifClienteFattDestCAP";
  public const string TableField_DocRifClienteFattDestSiglaNazione = "DocRifClienteFattDestSiglaNazione";
  public const string TableField_DocRifClienteFattDestInfoExport = "DocRifClienteFattDestInfoExport";
  public const string TableField_ScontrinoCodTipo = "ScontrinoCodTipo";
  public const string TableField_ScontrinoCodRegCassa = "ScontrinoCodRegCassa";
  public const string TableField_ScontrinoNumTransazione = "ScontrinoNumTransazione";
  public const string TableField_ScontrinoNumFiscale = "ScontrinoNumFiscale";
  public const string TableField_ScontrinoInizio = "ScontrinoInizio";

  // Colonne da viewLottiGiacenze_1DocVendRighe

  public const string TableField_Lotto = "Lotto";
  public const string TableField_CodTipoLotto = "CodTipoLotto";
  public const string TableField_DataLotto = "DataLotto";
  public const string TableField_DataScadenzaLotto = "DataScadenzaLotto";

  // Altri alias

  public const string TableField_DescrAliquotaIVA = "DescrAliquotaIVA";
  public const string TableField_FatturaPA_CodNatura = "FatturaPA_CodNatura";
  public const string TableField_FatturaPA_RifNormativo = "FatturaPA_RifNormativo";
  public const string TableField_ArtCompostoRigaRifCodTipo = "ArtCompostoRigaRifCodTipo";
  
  // Nomi campi (utili per la 'TidySqlGrid')

  public const string CaptionField_CodArt = "Cod. Art.";
  public const string CaptionField_Descrizione = "Descrizione";
  public const string CaptionField_PezziImballo = "Pezzi Imballo";
  public const string CaptionField_SiglaUnitaMisura = "Unità Misura";
  public const string CaptionField_AliquotaIVA = "Aliquota I.V.A.";
  public const string CaptionField_Prezzo = "Prezzo";
  public const string CaptionField_CostoAggVal = "Costo Agg. Valore";
  public const string CaptionField_CostoAggPerc = "Costo Agg. Percentuale";
  public const string CaptionField_ScontoVal = "Sconto Valore";
  public const string CaptionField_ScontoPerc = "Sconto Percentuale";
  public const string CaptionField_PrezzoNetto = "Prezzo Netto";
  public const string CaptionField_Quantita = "Quantità";
  public const string CaptionField_QtaMisura = "Q.tà Misura";
  public const string CaptionField_Totale = "Totale";
  public const string CaptionField_Imponibile = "Imponibile";
  public const string CaptionField_Imposta = "Imposta";
  public const string CaptionField_Nota = "Nota";
  public const string CaptionField_Lotto = "Lotto";
  public const string CaptionField_DataLotto = "Data Lotto";
  public const string CaptionField_DataScadenzaLotto = "Data Scadenza Lotto";

} // [DocVendRigheConst]
