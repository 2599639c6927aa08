/*
 * Names the columns of DocVendRows, which the note below describes as a table some stored
 * procedures use like an in-memory one. Unlike the other table classes here, it declares no
 * ViewName, no TimeStampCol and no header ID column.
 */
namespace Sydadex.Base;

public class SimpleDocVendRowsConst
{
  // Tabella 'fittizia' a cui fanno riferimento alcune stored procedure come fosse
  // una semplice tabella in memoria.

  public const string TableName = "DocVendRows";

  // Colonne tabella DocVendRows

  public const string TableField_NumRiga = "NumRiga";
  public const string TableField_CodTipo = "CodTipo";
  public const string TableField_FLValida = "FLValida";
  public const string TableField_IDArt = "IDArt";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_CodArtCassa = "CodArtCassa";
  public const string TableField_CodRepCassa = "CodRepCassa";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_CodAliquotaIVA = "CodAliquotaIVA";
  public const string TableField_AliquotaIVA = "AliquotaIVA";
  public const string TableField_Prezzo = "Prezzo";
  public const string TableField_CodTipoVendArt = "CodTipoVendArt"; // aggiunto da Scontr_InsertNuovaRiga
  public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo"; // aggiunto da Scontr_InsertNuovaRiga
  /// <summary>
  /// This column is SiglaUM here but SiglaUnitaMisura in DocVendRigheConst, and FLValida and
  /// CodArtCassa exist only here, so copying values between the two row shapes has to pair the
  /// columns one by one rather than through a shared constant.
  /// </summary>
  public const string TableField_SiglaUM = "SiglaUM";
  public const string TableField_UnitaMisuraFLImballo = "UnitaMisuraFLImballo";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_QtaMisura = "QtaMisura";
  public const string TableField_Totale = "Totale";
  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_CodOmaggio = "CodOmaggio";
  public const string TableField_ArtCompostoNumRigaRif = "ArtCompostoNumRigaRif";
  public const string TableField_ArtCompostoRigaRifCodTipo = "ArtCompostoRigaRifCodTipo"; // aggiunto DOPO la chiamata Scontr_CalcolaRigaDocVend
  public const string TableField_IDScontrino = "IDScontrino";

} // [SimpleDocVendRowsConst]
