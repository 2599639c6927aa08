/*
 * Names the line table of an electronic invoice and its view, keyed like the header by IDFatturaPA
 * and numbered by NumRiga. Imponibile and Imposta exist only in view rows, and captions follow for
 * the grid.
 */
namespace Sydadex.Base;

public class FatturaPA_RigheConst
{
  public const string TableName = "FatturaPA_Riga";
  public const string ViewName = "viewFatturaPA_Riga";

  // Colonne tabella FatturaPA_Riga

  public const string TableField_IDFatturaPA = "IDFatturaPA";
  public const string TableField_NumRiga = "NumRiga";
  /// <summary>
  /// The article code column is CodiceArt here but CodArt in the sales and transfer line classes,
  /// so moving line data into this table needs its own mapping for that column rather than a shared
  /// constant.
  /// </summary>
  public const string TableField_CodiceArt = "CodiceArt";
  public const string TableField_CodiceEAN = "CodiceEAN";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_UnitaMisura = "UnitaMisura";
  /// <summary>
  /// DataInizioPeriodo and DataFinePeriodo form a start and end pair of dates held on a single
  /// line.
  /// </summary>
  public const string TableField_DataInizioPeriodo = "DataInizioPeriodo";
  public const string TableField_DataFinePeriodo = "DataFinePeriodo"; 
  public const string TableField_PrezzoUnitario = "PrezzoUnitario";
  /// <summary>
  /// Per-line adjustments use the same four names as the header in FatturePAConst, and the captions
  /// mark the percentage members with '%' and the value members with 'Val.'.
  /// </summary>
  public const string TableField_MaggiorazioneVal = "MaggiorazioneVal";
  public const string TableField_MaggiorazionePerc = "MaggiorazionePerc";
  public const string TableField_ScontoVal = "ScontoVal";
  public const string TableField_ScontoPerc = "ScontoPerc";
  public const string TableField_AliquotaIVA = "AliquotaIVA";
  public const string TableField_PrezzoTotale = "PrezzoTotale";  
  public const string TableField_TimeStampCol = "TimeStampCol";

  // Colonne aggiunte nella vista

  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";

  // Nomi campi (utili per la 'TidySqlGrid')

  public const string CaptionField_CodiceArt = "Codice Art.";
  public const string CaptionField_CodiceEAN = "Codice EAN";  
  public const string CaptionField_Descrizione = "Descrizione"; 
  public const string CaptionField_Quantita = "Quantità";
  public const string CaptionField_UnitaMisura = "Unità Misura";
  public const string CaptionField_DataInizioPeriodo = "Data Inizio Periodo";
  public const string CaptionField_DataFinePeriodo = "Data Fine Periodo";
  public const string CaptionField_PrezzoUnitario = "Prezzo Unitario";  
  public const string CaptionField_MaggiorazioneVal = "Maggiorazione Val.";
  public const string CaptionField_MaggiorazionePerc = "Maggiorazione %";
  public const string CaptionField_ScontoVal = "Sconto Val.";
  public const string CaptionField_ScontoPerc = "Sconto %";
  public const string CaptionField_AliquotaIVA = "Aliquota I.V.A.";
  public const string CaptionField_PrezzoTotale = "Imponibile";
  public const string CaptionField_Imponibile = "Imponibile";
  public const string CaptionField_Imposta = "Imposta";
} // [FatturaPA_RigheConst]
