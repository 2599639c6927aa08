/*
 * Constant strings give each receipt-check grid column one shared key and, for most of them, a
 * user-facing heading.
 */
namespace Sydadex.Base
{
  public class ControlloRicezioneMerceConst
  {

    /// <summary>
    /// The string value is the column key itself, so the text, not the constant name, is what must
    /// match elsewhere.
    /// </summary>
    public const string TableField_NumRiga = "NumRiga";
    public const string TableField_IDArt = "IDArt";
    public const string TableField_CodArt = "CodArt";
    public const string TableField_CodArtCassa = "CodArtCassa";
    public const string TableField_DescrArt = "DescrArt";
    public const string TableField_CodDiff = "CodDiff";
    public const string TableField_DescrDiff = "DescrDiff";
    public const string TableField_Quantita1 = "Quantita1";
    public const string TableField_QtaMisura1 = "QtaMisura1";
    public const string TableField_Quantita2 = "Quantita2";
    public const string TableField_QtaMisura2 = "QtaMisura2";

    /// <summary>
    /// Headings exist for only some keys: IDArt, CodDiff and DescrDiff have none here.
    /// </summary>
    public const string CaptionField_NumRiga = "NumRiga";
    public const string CaptionField_CodArt = "Codice";
    public const string CaptionField_CodArtCassa = "Cod. Art. Cassa";
    public const string CaptionField_DescrArt = "Descrizione";
    public const string CaptionField_Quantita1 = "Quantità";
    public const string CaptionField_QtaMisura1 = "Q.tà Misura";
    /// <summary>
    /// Same text as the first quantity heading, so the two quantity columns cannot be told apart by
    /// caption alone.
    /// </summary>
    public const string CaptionField_Quantita2 = "Quantità";
    public const string CaptionField_QtaMisura2 = "Q.tà Misura";

  }
}
