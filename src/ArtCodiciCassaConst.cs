/*
 * Gives the table of till codes attached to an article, its view and their columns string
 * constants. TableField_IDArt carries the same string as ArticoliConst.TableField_ID.
 * TableField_ID here carries the same string as ArtCodiciBilanciaConst.TableField_IDArtCodCassa.
 */
namespace Sydadex.Base;

public class ArtCodiciCassaConst
{
  public const string TableName = "Articolo_CodiciCassa";
  public const string ViewName = "viewArticolo_CodiciCassa";
  public const string TableField_ID = "IDArtCodCassa";
  public const string TableField_IDArt = "IDArt";
  public const string TableField_Codice = "Codice";
  public const string TableField_CodTipo = "CodTipo";
  public const string TableField_CodStato = "CodStato";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_NumPezzi = "NumPezzi";
  /// <summary>
  /// Prezzo sits beside both ScontoVal and ScontoPerc, the same pair that ArtFornPrezziListinoConst
  /// uses. ArtCodiciBilanciaConst has ScontoVal only.
  /// </summary>
  public const string TableField_Prezzo = "Prezzo";
  public const string TableField_ScontoVal = "ScontoVal";
  public const string TableField_ScontoPerc = "ScontoPerc";
  /// <summary>
  /// These layout and label-count constants carry the same strings as their namesakes in
  /// ArticoliConst.
  /// </summary>
  public const string TableField_IDLayoutEtichettaStandard = "IDLayoutEtichettaStandard";
  public const string TableField_IDLayoutEtichettaOfferta = "IDLayoutEtichettaOfferta";
  public const string TableField_NumEtichetteStandard = "NumEtichetteStandard";
  public const string TableField_NumEtichetteOfferta = "NumEtichetteOfferta";
  public const string TableField_IDLayoutEtichettaStampare = "IDLayoutEtichettaStampare";
  public const string TableField_NumEtichetteStampare = "NumEtichetteStampare";
  public const string TableField_DataUltimaVendita = "DataUltimaVendita";
  /// <summary>
  /// IDRaccoltaFid and IDCategoriaTessFid each have a Cod counterpart further down. The
  /// RaccoltaFidelity_ date columns spell the word out in full, so both "Fid" and "Fidelity" occur.
  /// </summary>
  public const string TableField_IDRaccoltaFid = "IDRaccoltaFid";
  public const string TableField_IDCategoriaTessFid = "IDCategoriaTessFid";
  public const string TableField_CostoPunti = "CostoPunti";
  public const string TableField_CodOffertaCassa = "CodOffertaCassa";
  public const string TableField_DataInserimento = "DataInserimento";
  public const string TableField_DataModifica = "DataModifica";
  public const string TableField_TimeStampCol = "TimeStampCol";
  public const string TableField_DescrTipo = "DescrTipo";
  public const string TableField_DescrStato = "DescrStato";
  public const string TableField_DescrArt = "DescrArt";
  /// <summary>
  /// Values that describe the linked article take an Art ending (CodStatoArt, CodArt, DescrArt),
  /// while this row's own columns use CodStato, Codice and Descrizione.
  /// </summary>
  public const string TableField_CodStatoArt = "CodStatoArt";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_IDRepartoCassa = "IDRepartoCassa";
  public const string TableField_CodRepCassa = "CodRepCassa";
  public const string TableField_IDAliquotaIVA = "IDAliquotaIVA";
  public const string TableField_AliquotaIVA = "AliquotaIVA";
  public const string TableField_CodRaccoltaFid = "CodRaccoltaFid";
  public const string TableField_CodCategoriaTessFid = "CodCategoriaTessFid";
  public const string TableField_FLEtichettaScaffale = "FLEtichettaScaffale";
  public const string TableField_FLEtichettaProdotto = "FLEtichettaProdotto";
  public const string TableField_CodiceLayoutEtichettaStandard = "CodiceLayoutEtichettaStandard";
  public const string TableField_CodiceLayoutEtichettaOfferta = "CodiceLayoutEtichettaOfferta";
  public const string TableField_RaccoltaFidelity_DataInizio = "RaccoltaFidelity_DataInizio";
  public const string TableField_RaccoltaFidelity_DataFine = "RaccoltaFidelity_DataFine";
  /// <summary>
  /// The identifier repeats "RaccoltaFidelity_" but the column string does not, so trace uses of
  /// this column by its value.
  /// </summary>
  public const string TableField_RaccoltaFidelity_RaccoltaFidelity_DataFineRitiroPremi = "RaccoltaFidelity_DataFineRitiroPremi";
  public const string TableField_PrezzoVendPVLocale = "PrezzoVendPVLocale";
}
