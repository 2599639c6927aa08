/*
 * Gives the bill-of-materials header table, its view and their columns string constants. Its
 * TableField_ID value is the same string that ArtDiBaComponentiConst uses for
 * TableField_IDArtDistintaBase.
 */
namespace Sydadex.Base;

public class ArtDistinteBaseConst
{
  public const string TableName = "Articolo_DistintaBase";
  public const string ViewName = "viewArticolo_DistintaBase";
  public const string TableField_ID = "IDArtDistintaBase";
  public const string TableField_IDArt = "IDArt";
  public const string TableField_Codice = "Codice";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_Tempo = "Tempo";
  public const string TableField_Nota = "Nota";
  public const string TableField_TimeStampCol = "TimeStampCol";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_DescrArt = "DescrArt";
  /// <summary>
  /// SiglaUM has the same value as its namesakes in ArtDiBaComponentiConst and ArtDiBaVendConst.
  /// </summary>
  public const string TableField_SiglaUM = "SiglaUM";
  public const string TableField_DescrEstesa = "DescrEstesa";
}
