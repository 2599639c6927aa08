/*
 * Gives the table of scale codes, its view and their columns string constants.
 * TableField_IDArtCodCassa carries the same string as ArtCodiciCassaConst.TableField_ID, so both
 * classes name that column identically.
 */
namespace Sydadex.Base;

public class ArtCodiciBilanciaConst
{
  public const string TableName = "Articolo_CodiciBilancia";
  public const string ViewName = "viewArticolo_CodiciBilancia";
  public const string TableField_ID = "IDArtCodBilancia";
  public const string TableField_IDArt = "IDart";
  public const string TableField_IDArtCodCassa = "IDArtCodCassa";
  public const string TableField_CodStato = "CodStato";
  /// <summary>
  /// IDBancoBilancia sits beside DescrBancoBilancia and NumBancoBilancia further down; all three
  /// are separate columns.
  /// </summary>
  public const string TableField_IDBancoBilancia = "IDBancoBilancia";
  public const string TableField_CodTipo = "CodTipo";
  public const string TableField_Codice = "Codice";
  public const string TableField_CodTasto = "CodTasto";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_Prezzo = "Prezzo";
  public const string TableField_ScontoVal = "ScontoVal";
  public const string TableField_GGConservazione = "GGConservazione";
  public const string TableField_CodLayout = "CodLayout";
  public const string TableField_Tara = "Tara";
  /// <summary>
  /// Etichetta runs from 1 to 10 with no unsuffixed form, so a name built as "Etichetta" + n is
  /// valid only for n = 1 to 10.
  /// </summary>
  public const string TableField_Etichetta1 = "Etichetta1";
  public const string TableField_Etichetta2 = "Etichetta2";
  public const string TableField_Etichetta3 = "Etichetta3";
  public const string TableField_Etichetta4 = "Etichetta4";
  public const string TableField_Etichetta5 = "Etichetta5";
  public const string TableField_Etichetta6 = "Etichetta6";
  public const string TableField_Etichetta7 = "Etichetta7";
  public const string TableField_Etichetta8 = "Etichetta8";
  public const string TableField_Etichetta9 = "Etichetta9";
  public const string TableField_Etichetta10 = "Etichetta10";
  public const string TableField_FLTracciabilita = "FLTracciabilita";
  public const string TableField_Varieta = "Varieta";
  public const string TableField_Origine = "Origine";
  public const string TableField_Categoria = "Categoria";
  public const string TableField_Calibro = "Calibro";
  public const string TableField_Nota = "Nota";
  public const string TableField_TimeStampCol = "TimeStampCol";
  public const string TableField_DescrStato = "DescrStato";
  public const string TableField_DescrTipo = "DescrTipo";
  public const string TableField_DescrBancoBilancia = "DescrBancoBilancia";
  public const string TableField_CodStatoArt = "CodStatoArt";
  public const string TableField_NumBancoBilancia = "NumBancoBilancia";
  /// <summary>
  /// ArtCodiceCassa and CodArt are different strings; each names its own column.
  /// </summary>
  public const string TableField_ArtCodiceCassa = "ArtCodiceCassa";
  public const string TableField_CodArt = "CodArt";
}
