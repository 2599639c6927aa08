/*
 * Gives the sale bill-of-materials table, its view and their columns string constants. It adds
 * captions for four columns, each CaptionField_X paired by suffix with the TableField_X it labels.
 */
namespace Sydadex.Base;

public class ArtDiBaVendConst
{
  public const string TableName = "Articolo_DistintaBaseVend";
  public const string ViewName = "viewArticolo_DistintaBaseVend";
  public const string TableField_ID = "IDArtDistintaBaseVend";
  public const string TableField_IDArt = "IDArt";
  /// <summary>
  /// IDArtComponente and IDArt are both article-ID columns on the same row, under different names.
  /// </summary>
  public const string TableField_IDArtComponente = "IDArtComponente";
  public const string TableField_NumRiga = "NumRiga";
  public const string TableField_IDUnitaMisura = "IDUnitaMisura";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_Nota = "Nota";
  public const string TableField_TimeStampCol = "TimeStampCol";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_Codice = "Codice";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_SiglaUM = "SiglaUM";
  public const string TableField_CodStatoArt = "CodStatoArt";
  /// <summary>
  /// The Codice and Descrizione captions equal their column names, but Quantita and SiglaUM get
  /// short captions, so a caption cannot stand in for a column name.
  /// </summary>
  public const string CaptionField_Codice = "Codice";
  public const string CaptionField_Descrizione = "Descrizione";
  public const string CaptionField_Quantita = "Q.tà";
  public const string CaptionField_SiglaUM = "U.M.";
}
