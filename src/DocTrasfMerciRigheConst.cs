/*
 * Names the transfer line table and ties it to its header by IDDocTrasfMerciTestata, the string
 * that TableField_ID holds in DocTrasfMerciTestateConst. Lines are numbered by NumRiga. View
 * aliases, the lot columns from viewLottiGiacenze_1DocTrasfMerciRighe and grid captions follow.
 */
namespace Sydadex.Base;

public class DocTrasfMerciRigheConst
{
  public const string TableName = "DocTrasfMerciRighe";
  public const string ViewName = "viewDocTrasfMerciRighe";

  public const string TableField_IDDocTrasfMerciTestata = "IDDocTrasfMerciTestata";
  public const string TableField_NumRiga = "NumRiga";
  public const string TableField_CodTipo = "CodTipo";

  public const string TableField_IDArt = "IDArt";
  public const string TableField_IDLotto = "IDLotto";
  public const string TableField_CodArt = "CodArt";
  public const string TableField_Descrizione = "Descrizione";
  public const string TableField_AliquotaIVA = "AliquotaIVA";
  /// <summary>
  /// Transfer lines carry Costo where sales lines carry Prezzo, and they have AliquotaIVA but no
  /// CodAliquotaIVA and no discount columns.
  /// </summary>
  public const string TableField_Costo = "Costo";
  public const string TableField_IDUnitaMisura = "IDUnitaMisura";
  public const string TableField_Quantita = "Quantita";
  public const string TableField_QtaMisura = "QtaMisura";

  /// <summary>
  /// IDDocVendTestataRif and NumRigaRif have the same values as in DocVendRigheConst but are
  /// separate constants.
  /// </summary>
  public const string TableField_IDDocVendTestataRif = "IDDocVendTestataRif";
  public const string TableField_NumRigaRif = "NumRigaRif";
  public const string TableField_Nota = "Nota";

  public const string TableField_TimeStampCol = "TimeStampCol";

  // Alias in viewDocTrasfMerciRighe

  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_Totale = "Totale";
  public const string TableField_SiglaUnitaMisura = "SiglaUnitaMisura";
  /// <summary>
  /// FLAbilitaGestLotti is listed under the view aliases, not the table columns, and sits just
  /// before the lot columns.
  /// </summary>
  public const string TableField_FLAbilitaGestLotti = "FLAbilitaGestLotti";

  // Colonne da viewLottiGiacenze_1DocTrasfMerciRighe

  public const string TableField_Lotto = "Lotto";
  public const string TableField_CodTipoLotto = "CodTipoLotto";
  public const string TableField_DataLotto = "DataLotto";
  public const string TableField_DataScadenzaLotto = "DataScadenzaLotto";

  // Per FILTRO / Griglia

  // Griglia (Colonne da viewDocTrasfMerciRighe)

  public const string CaptionField_CodArt = "Cod.Art.";
  public const string CaptionField_Descrizione = "Descrizione";
  public const string CaptionField_AliquotaIVA = "Aliquota I.V.A.";
  public const string CaptionField_Costo = "Costo";
  public const string CaptionField_SiglaUnitaMisura = "Unità Misura";
  public const string CaptionField_Quantita = "Quantità";
  public const string CaptionField_QtaMisura = "Quantità Misura";
  public const string CaptionField_ImponibileRiga = "Imponibile";
  public const string CaptionField_ImpostaRiga = "Imposta";
  public const string CaptionField_TotaleRiga = "Totale";
  public const string CaptionField_Lotto = "Lotto";
  public const string CaptionField_DataLotto = "Data Lotto";
  public const string CaptionField_DataScadenzaLotto = "Data Scadenza Lotto";
} // [DocTrasfMerciRigheConst]
