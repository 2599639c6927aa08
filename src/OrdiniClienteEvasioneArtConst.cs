/*
 * Names the columns of a single view, with no TableName, only ViewName. The headings split the
 * columns into document columns (IDPV, customer fields, number, dates, amounts) and line columns
 * (article, grouping IDs, quantities), so one view row carries both. Captions for the grid follow
 * at the end.
 */
namespace Sydadex.Base;

public class OrdiniClienteEvasioneArtConst
{
  public const string ViewName = "viewOrdiniClienteEvasioneArticoli";

  // Documenti

  public const string TableField_IDPV = "IDPV";
  /// <summary>
  /// IDPV and IDPVRitiro are two separate ID columns, and only the second has Cod and Descr
  /// partners, CodPVRitiro and DescrPVRitiro.
  /// </summary>
  public const string TableField_IDPVRitiro = "IDPVRitiro";
  public const string TableField_CodClienteFatt = "CodClienteFatt";
  public const string TableField_Cliente_Nominativo = "Cliente_Nominativo";

  public const string TableField_Cliente_Telefono = "Cliente_Telefono";
  public const string TableField_Cliente_CAP = "Cliente_CAP";
  public const string TableField_Cliente_Citta = "Cliente_Citta";
  public const string TableField_Cliente_IndirizzoEMail = "Cliente_IndirizzoEMail";

  /// <summary>
  /// IDDocVendTestata here and NumRiga below are the same strings DocVendRigheConst uses for the
  /// first two columns of the line table, declared again as separate constants.
  /// </summary>
  public const string TableField_IDDocVendTestata = "IDDocVendTestata";
  public const string TableField_Numero = "Numero";
  public const string TableField_Data = "Data";
  public const string TableField_DataConsegna = "DataConsegna";

  public const string TableField_CodPVRitiro = "CodPVRitiro";
  public const string TableField_DescrPVRitiro = "DescrPVRitiro";

  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_Acconto = "Acconto";

  // Righe

  public const string TableField_NumRiga = "NumRiga";
  public const string TableField_IDArt = "IDArt";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_Descrizione = "Descrizione";

  /// <summary>
  /// These six grouping IDs appear only in this view class and have no captions below.
  /// </summary>
  public const string TableField_IDRepartoCassa = "IDRepartoCassa";
  public const string TableField_IDCategoria = "IDCategoria";
  public const string TableField_IDClasse = "IDClasse";
  public const string TableField_IDSottoClasse = "IDSottoClasse";
  public const string TableField_IDProduttore = "IDProduttore";
  public const string TableField_IDGruppoArt = "IDGruppoArt";

	public const string TableField_SiglaUnitaMisura = "SiglaUnitaMisura";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_QtaMisura = "QtaMisura";  
  /// <summary>
  /// Each quantity appears three times (plain, Evasa and Evadere), each as a Quantita and a
  /// QtaMisura name, for six names in all. This class holds no rule linking the three or FLEvaso.
  /// </summary>
  public const string TableField_QuantitaEvasa = "QuantitaEvasa";
  public const string TableField_QtaMisuraEvasa = "QtaMisuraEvasa";
  public const string TableField_QuantitaEvadere = "QuantitaEvadere";
  public const string TableField_QtaMisuraEvadere = "QtaMisuraEvadere";
  public const string TableField_FLEvaso = "FLEvaso";

	public const string TableField_NumTagliandi = "NumTagliandi";  

	public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo";
  public const string TableField_CodTipoVendArt = "CodTipoVendArt";
  public const string TableField_Nota = "Nota";

  // Nomi campi (utili per la 'TidySqlGrid')

  public const string CaptionField_CodClienteFatt = "Codice";
  public const string CaptionField_Cliente_Nominativo = "Nominativo";

  public const string CaptionField_Numero = "Numero";
  public const string CaptionField_Data = "Data";
  public const string CaptionField_DataConsegna = "Consegna";

  public const string CaptionField_CodArt = "Codice";
  public const string CaptionField_Descrizione = "Descrizione";

  public const string CaptionField_SiglaUnitaMisura = "U.M.";
  public const string CaptionField_Quantita = "Quantità";
  public const string CaptionField_QtaMisura = "Q.tà Misura";  
  /// <summary>
  /// The Evasa and Evadere captions repeat the plain 'Quantità' and 'Q.tà Misura' text, so in a
  /// grid showing all six columns the caption alone does not tell them apart.
  /// </summary>
  public const string CaptionField_QuantitaEvasa = "Quantità";
  public const string CaptionField_QtaMisuraEvasa = "Q.tà Misura";
  public const string CaptionField_QuantitaEvadere = "Quantità";
  public const string CaptionField_QtaMisuraEvadere = "Q.tà Misura";
  public const string CaptionField_FLEvaso = "Evaso";

	public const string CaptionField_NumTagliandi = "Tagliandi";  

	public const string CaptionField_Nota = "Nota";
} // [OrdiniClienteEvasioneArtConst]
