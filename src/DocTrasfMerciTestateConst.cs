/*
 * Names the transfer header table, with its IDPVSorg and IDPVDest columns, and its view. It also
 * names the view's totals and the code and description columns, plus the captions used both for
 * the filter and for the grid.
 */
namespace Sydadex.Base;

public class DocTrasfMerciTestateConst
{
  public const string TableName = "DocTrasfMerciTestata";
  public const string ViewName = "viewDocTrasfMerciTestata";

  public const string TableField_ID = "IDDocTrasfMerciTestata";
  public const string TableField_IDPVSorg = "IDPVSorg";
  public const string TableField_IDPVDest = "IDPVDest";
  public const string TableField_CodStato = "CodStato";
  public const string TableField_Numero = "Numero";
  public const string TableField_Suffisso = "Suffisso";
  public const string TableField_Data = "Data";
  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_NumColli = "NumColli";
  public const string TableField_FLIsDocRif = "FLIsDocRif";
  public const string TableField_FLEsportato = "FLEsportato";
  public const string TableField_WSID = "WSID";
  public const string TableField_Nota = "Nota";
  public const string TableField_TimeStampCol = "TimeStampCol";

  /// <summary>
  /// IDPVSorg and IDPVDest each have a matching Cod and Descr name here, and the captions below
  /// cover those four names rather than the two IDs.
  /// </summary>
  public const string TableField_Totale = "Totale";
  public const string TableField_CodPVSorg = "CodPVSorg";
  public const string TableField_DescrPVSorg = "DescrPVSorg";
  public const string TableField_CodPVDest = "CodPVDest";
  public const string TableField_DescrPVDest = "DescrPVDest";
  public const string TableField_DescrStato = "DescrStato";

  /// <summary>
  /// IDDocVendTestataImport stands apart from both groups above and has no caption.
  /// </summary>
  public const string TableField_IDDocVendTestataImport = "IDDocVendTestataImport";

  // Per FILTRO / Griglia

  public const string CaptionField_CodPVSorg   = "Cod. PV Sorg.";
  public const string CaptionField_DescrPVSorg = "Descr. PV Sorg.";
  public const string CaptionField_CodPVDest   = "Cod. PV Dest.";
  public const string CaptionField_DescrPVDest = "Descr. PV Dest.";
  public const string CaptionField_DescrStato  = "Stato";
  public const string CaptionField_Numero      = "Numero";
  public const string CaptionField_Data        = "Data";
  public const string CaptionField_Imponibile  = "Imponibile";
  public const string CaptionField_Imposta     = "Imposta";
  public const string CaptionField_Totale      = "Totale";

} // [DocTrasfMerciTestateConst]
