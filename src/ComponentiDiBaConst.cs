/*
 * Gives the bill-of-materials component table, its view and their columns string constants, plus
 * grid captions paired by suffix with the columns they label. Its TableField_ID value is the
 * string that ArtDiBaComponentiConst uses for TableField_IDCompDistintaBase.
 */
namespace Sydadex.Base
{
  public class ComponentiDiBaConst
  {
    public const string TableName = "ComponenteDistintaBase";
    public const string ViewName = "viewComponenteDistintaBase";
    public const string TableField_ID = "IDCompDistintaBase";
    public const string TableField_CodTipo = "CodTipo";
    public const string TableField_Codice = "Codice";
    public const string TableField_Descrizione = "Descrizione";
    public const string TableField_CodTipoUtilizzo = "CodTipoUtilizzo";
    public const string TableField_PercScarto = "PercScarto";
    public const string TableField_TimeStampCol = "TimeStampCol";
    public const string TableField_FLUtilizzato = "FLUtilizzato";
    public const string TableField_DescrTipo = "DescrTipo";
    public const string TableField_DescrTipoUtilizzo = "DescrTipoUtilizzo";
    public const string TableField_UltimoCosto = "UltimoCosto";
    /// <summary>
    /// Only the Codice and Descrizione captions equal their column names. For example,
    /// CaptionField_DescrTipo is "Tipo" while the column is "DescrTipo", so look up columns by
    /// TableField_ constants, never by caption.
    /// </summary>
    public const string CaptionField_Codice = "Codice";
    public const string CaptionField_Descrizione = "Descrizione";
    public const string CaptionField_DescrTipo = "Tipo";
    public const string CaptionField_DescrTipoUtilizzo = "Tipo Utilizzo";
    public const string CaptionField_UltimoCosto = "Ultimo Costo";
    public const string CaptionField_PercScarto = "% Scarto";
  }
}
