/*
 * Gives the alternative-code table, its view and their columns string constants. Unlike the other
 * classes here, it has neither TableField_ID nor TimeStampCol, and its first column is
 * IDArtTipoCodAlt.
 */
namespace Sydadex.Base;

public class ArtCodiciAltConst
{
    public const string TableName = "Articolo_CodiciAlt";
    public const string ViewName = "viewArticolo_CodiciAlt";
    public const string TableField_IDArtTipoCodAlt = "IDArtTipoCodAlt";
    public const string TableField_IDArt = "IDArt";
    public const string TableField_Codice = "Codice";
    public const string TableField_CodArt = "CodArt";
    public const string TableField_DescrArt = "DescrArt";
    /// <summary>
    /// The RepartoCassa, Categoria, Classe and SottoClasse constants come as Cod and Descr pairs
    /// whose strings match those in ArticoliConst.
    /// </summary>
    public const string TableField_CodRepartoCassa = "CodRepartoCassa";
    public const string TableField_DescrRepartoCassa = "DescrRepartoCassa";
    public const string TableField_CodCategoria = "CodCategoria";
    public const string TableField_DescrCategoria = "DescrCategoria";
    public const string TableField_CodClasse = "CodClasse";
    public const string TableField_DescrClasse = "DescrClasse";
    public const string TableField_CodSottoClasse = "CodSottoClasse";
    public const string TableField_DescrSottoClasse = "DescrSottoClasse";
}
