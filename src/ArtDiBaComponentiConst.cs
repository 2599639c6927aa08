/*
 * Gives the component-row table of a bill of materials, its view and their columns string
 * constants. TableField_IDArtDistintaBase matches ArtDistinteBaseConst.TableField_ID, and
 * TableField_IDCompDistintaBase matches ComponentiDiBaConst.TableField_ID.
 */
namespace Sydadex.Base
{
  public class ArtDiBaComponentiConst
  {
    public const string TableName = "Articolo_DistintaBase_Componenti";
    public const string ViewName = "viewArticolo_DistintaBase_Componenti";
    public const string TableField_ID = "IDArtDistinaBaseComp";
    public const string TableField_IDArtDistintaBase = "IDArtDistintaBase";
    public const string TableField_IDCompDistintaBase = "IDCompDistintaBase";
    /// <summary>
    /// NumRiga carries the same string as in ArtDiBaVendConst.
    /// </summary>
    public const string TableField_NumRiga = "NumRiga";
    public const string TableField_IDUnitaMisura = "IDUnitaMisura";
    public const string TableField_Quantita = "Quantita";
    public const string TableField_Costo = "Costo";
    public const string TableField_FLFisso = "FLFisso";
    public const string TableField_Nota = "Nota";
    public const string TableField_TimeStampCol = "TimeStampCol";
    public const string TableField_SiglaUM = "SiglaUM";
    public const string TableField_Descrizione = "Descrizione";
    /// <summary>
    /// PercScarto matches the constant in ComponentiDiBaConst. IDUnitaMisuraRif below is a separate
    /// column from IDUnitaMisura.
    /// </summary>
    public const string TableField_PercScarto = "PercScarto";
    public const string TableField_CodTipo = "CodTipo";
    public const string TableField_DescrTipo = "DescrTipo";
    public const string TableField_IDUnitaMisuraRif = "IDUnitaMisuraRif";
  }
}
