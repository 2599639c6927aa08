/*
 * Declares only column names, with no TableName or ViewName. They cover article and price data,
 * totals, descriptive lookup names, an ordered flag, stock quantities and one PortaleB2B_ setting.
 */
namespace Sydadex.Base;

public class PortaleOrdiniConst
{
  // Colonne

  public const string TableField_NumRiga = "NumRiga";
  public const string TableField_IDArt = "IDArt";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_DescrArt = "DescrArt";
  public const string TableField_CodTipoVendArt = "CodTipoVendArt";
  public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo";
  public const string TableField_CodAliquotaIVA = "CodAliquotaIVA";
  public const string TableField_AliquotaIVA = "AliquotaIVA";
  public const string TableField_PezziImballo = "PezziImballo";
  /// <summary>
  /// Prices are PrezzoVend and PrezzoVendNetto here, against Prezzo and PrezzoNetto in
  /// DocVendRigheConst, and the description is DescrArt rather than Descrizione, so rows moved
  /// between the two shapes need these columns mapped one by one.
  /// </summary>
  public const string TableField_PrezzoVend = "PrezzoVend";
  public const string TableField_ScontoPerc = "ScontoPerc";
  public const string TableField_PrezzoVendNetto = "PrezzoVendNetto";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_QtaMisura = "QtaMisura";
  public const string TableField_Nota = "Nota";

  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_Totale = "Totale";

  public const string TableField_SiglaUM = "SiglaUM";
  public const string TableField_DescrCategoria = "DescrCategoria";
  public const string TableField_DescrClasse = "DescrClasse";
  public const string TableField_DescrSottoClasse = "DescrSottoClasse";
  public const string TableField_IDRepProd = "IDRepProd";
  public const string TableField_DescrRepProd = "DescrRepProd";
  public const string TableField_CodiciCassa = "CodiciCassa";

  public const string TableField_FLOrdinato = "FLOrdinato";

  /// <summary>
  /// QuantitaGiac and QtaMisuraGiac repeat the Quantita/QtaMisura pairing with a Giac suffix.
  /// </summary>
  public const string TableField_QuantitaGiac = "QuantitaGiac";
  public const string TableField_QtaMisuraGiac = "QtaMisuraGiac";

  public const string TableField_PortaleB2B_FLOrdVincoloGiac = "PortaleB2B_FLOrdVincoloGiac";
} // [PortaleOrdiniConst]
