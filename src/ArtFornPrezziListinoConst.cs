/*
 * Gives the supplier list-price table, its view and their columns string constants.
 * TableField_IDArtForn carries the same string as ArticoliFornConst.TableField_ID.
 * TableField_IDClusterPrezzi matches the constant of that name in ArtPrezziVendClusterConst.
 */
namespace Sydadex.Base;

public class ArtFornPrezziListinoConst
{
  public const string TableName = "Fornitore_Articoli_PrezziListino";
  public const string ViewName = "viewFornitore_Articoli_PrezziListino";
  public const string TableField_ID = "IDArtFornPrezzoListino";
  public const string TableField_IDArtForn = "IDArtForn";
  public const string TableField_IDClusterPrezzi = "IDClusterPrezzi";
  public const string TableField_CodClusterPrezzi = "CodClusterPrezzi";
  public const string TableField_DescrClusterPrezzi = "DescrClusterPrezzi";
  public const string TableField_CodTipo = "CodTipo";
  public const string TableField_DescrTipo = "DescrTipo";
  public const string TableField_Prezzo = "Prezzo";
  /// <summary>
  /// Only the end date has a Testo twin (DataFineValiditaTesto); DataInizioValidita has none.
  /// </summary>
  public const string TableField_DataInizioValidita = "DataInizioValidita";
  public const string TableField_DataFineValidita = "DataFineValidita";
  public const string TableField_DataFineValiditaTesto = "DataFineValiditaTesto";
  /// <summary>
  /// CostoAgg and Sconto each come as a Val and Perc pair. PrezzoNetto below is a separate column
  /// from Prezzo.
  /// </summary>
  public const string TableField_CostoAggVal = "CostoAggVal";
  public const string TableField_CostoAggPerc = "CostoAggPerc";
  public const string TableField_ScontoVal = "ScontoVal";
  public const string TableField_ScontoPerc = "ScontoPerc";
  public const string TableField_Nota = "Nota";
  public const string TableField_TimeStampCol = "TimeStampCol";
  /// <summary>
  /// IDArt, IDFornitore, CodArt, DescrArt, CodForn, DescrForn, CodArtForn and PezziCartone carry
  /// the same strings as in ArticoliFornConst.
  /// </summary>
  public const string TableField_IDArt = "IDArt";
  public const string TableField_IDFornitore = "IDFornitore";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_DescrArt = "DescrArt";
  public const string TableField_CodForn = "CodForn";
  public const string TableField_DescrForn = "DescrForn";
  public const string TableField_CodArtForn = "CodArtForn";
  public const string TableField_PezziCartone = "PezziCartone";
  public const string TableField_PrezzoNetto = "PrezzoNetto";
  public const string TableField_CodStatoArt = "CodStatoArt";

}
