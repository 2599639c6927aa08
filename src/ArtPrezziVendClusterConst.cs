/*
 * Gives an article's per-cluster sale-price table, its view and their columns string constants.
 * TableField_IDArt matches ArticoliConst.TableField_ID. The PrezzoVend and PrezzoVendIvato strings
 * for the five levels are the same as in ArticoliConst, so those column names agree across both
 * classes.
 */
namespace Sydadex.Base
{
  public class ArtPrezziVendClusterConst
  {
    public const string TableName = "Articolo_PrezzoVendCluster";
    public const string ViewName = "viewArticolo_PrezzoVendCluster";
    public const string TableField_ID = "IDArtPrezzoVendCluster";
    public const string TableField_IDClusterPrezzi = "IDClusterPrezzi";
    public const string TableField_FLDefault = "FLDefault";
    public const string TableField_IDArt = "IDArt";
    public const string TableField_DescrArt = "DescrArt";
    public const string TableField_Descrizione = "Descrizione";
    /// <summary>
    /// Unlike ArticoliConst, PrezzoAcq here has an Ivato twin as well as InfoPrezzoAcq.
    /// </summary>
    public const string TableField_PrezzoAcq = "PrezzoAcq";
    public const string TableField_PrezzoAcqIvato = "PrezzoAcqIvato";
    public const string TableField_InfoPrezzoAcq = "InfoPrezzoAcq";
    /// <summary>
    /// Each level carries PercMargine, PercRicarico, PrezzoVend and PrezzoVendIvato. Level 1 has no
    /// digit, and levels 2 to 5 append the digit to all four names. For example, level 3 uses
    /// "PercMargine3", "PercRicarico3", "PrezzoVend3" and "PrezzoVendIvato3".
    /// </summary>
    public const string TableField_PercMargine = "PercMargine";
    public const string TableField_PercRicarico = "PercRicarico";
    public const string TableField_PrezzoVend = "PrezzoVend";
    public const string TableField_PrezzoVendIvato = "PrezzoVendIvato";
    /// <summary>
    /// The three PrezzoVendConsigliato constants share a stem; only the first has no suffix after
    /// it.
    /// </summary>
    public const string TableField_PrezzoVendConsigliato = "PrezzoVendConsigliato";
    public const string TableField_PrezzoVendConsigliatoData = "PrezzoVendConsigliatoData";
    public const string TableField_PrezzoVendConsigliatoCodApplicazione = "PrezzoVendConsigliatoCodApplicazione";
    public const string TableField_PercMargine2 = "PercMargine2";
    public const string TableField_PercRicarico2 = "PercRicarico2";
    public const string TableField_PrezzoVend2 = "PrezzoVend2";
    public const string TableField_PrezzoVendIvato2 = "PrezzoVendIvato2";
    public const string TableField_PercMargine3 = "PercMargine3";
    public const string TableField_PercRicarico3 = "PercRicarico3";
    public const string TableField_PrezzoVend3 = "PrezzoVend3";
    public const string TableField_PrezzoVendIvato3 = "PrezzoVendIvato3";
    public const string TableField_PercMargine4 = "PercMargine4";
    public const string TableField_PercRicarico4 = "PercRicarico4";
    public const string TableField_PrezzoVend4 = "PrezzoVend4";
    public const string TableField_PrezzoVendIvato4 = "PrezzoVendIvato4";
    public const string TableField_PercMargine5 = "PercMargine5";
    public const string TableField_PercRicarico5 = "PercRicarico5";
    public const string TableField_PrezzoVend5 = "PrezzoVend5";
    public const string TableField_PrezzoVendIvato5 = "PrezzoVendIvato5";
    public const string TableField_CodStatoAssortimento = "CodStatoAssortimento";
    public const string TableField_DataInserimento = "DataInserimento";
    public const string TableField_DataModifica = "DataModifica";
    public const string TableField_TimeStampCol = "TimeStampCol";
    /// <summary>
    /// CodStatoArt and CodArt carry the same strings as in ArtCodiciCassaConst, while Codice is a
    /// separate column.
    /// </summary>
    public const string TableField_CodStatoArt = "CodStatoArt";
    public const string TableField_CodArt = "CodArt";
    public const string TableField_Codice = "Codice";
    public const string TableField_OfferteAttive = "OfferteAttive";
    public const string TableField_AliquotaIVA = "AliquotaIVA";
    public const string TableField_CodAliquotaIVA = "CodAliquotaIVA";
  }
}
