/*
 * Gives the table of per-store supplier-article settings, its view and their columns string
 * constants. TableField_IDArtForn matches ArticoliFornConst.TableField_ID. IDArt, IDFornitore,
 * CodArt, CodArtForn, CodForn and DescrForn repeat strings from ArticoliFornConst.
 */
namespace Sydadex.Base
{
  public class ArticoliFornPVConst
  {
    public const string TableName = "Fornitore_PuntoVendita_Articoli";
    public const string ViewName = "viewFornitore_PuntoVendita_Articoli";
    public const string TableField_ID = "IDArtFornPV";
    public const string TableField_IDPV = "IDPV";
    public const string TableField_IDArtForn = "IDArtForn";
    public const string TableField_FLOrdinabile = "FLOrdinabile";
    /// <summary>
    /// DataNPO has a Testo twin, DataNPOTesto, following the same pattern as DataFineValidita in
    /// ArtFornPrezziListinoConst.
    /// </summary>
    public const string TableField_DataNPO = "DataNPO";
    public const string TableField_IDDepositoForn = "IDDepositoForn";
    public const string TableField_IDArt = "IDArt";
    public const string TableField_IDFornitore = "IDFornitore";
    public const string TableField_DataNPOTesto = "DataNPOTesto";
    public const string TableField_CodDepositoForn = "CodDepositoForn";
    public const string TableField_DescrDepositoForn = "DescrDepositoForn";
    public const string TableField_CodPV = "CodPV";
    public const string TableField_DescrPV = "DescrPV";
    public const string TableField_CodArt = "CodArt";
    public const string TableField_DescrArt = "DescrArt";
    public const string TableField_CodArtForn = "CodArtForn";
    public const string TableField_FLAttivo = "FLAttivo";
    /// <summary>
    /// This value carries an ArtForn prefix, unlike the DataInserimento column in
    /// ArticoliFornConst, so the two strings differ.
    /// </summary>
    public const string TableField_ArtFornDataInserimento = "ArtFornDataInserimento";
    public const string TableField_CodForn = "CodForn";
    public const string TableField_DescrForn = "DescrForn";
    public const string TableField_TimeStampCol = "TimeStampCol";
  }
}
