/*
 * Names the payment rows of an electronic invoice, their own key IDFatturaPAPagamento, and the
 * IDFatturaPA column, which is the same string FatturePAConst uses as the header key. The view
 * adds two description columns, and captions follow for the grid.
 */
namespace Sydadex.Base;

public class FatturaPA_InfoPagamentoConst
{
  public const string TableName = "FatturaPA_Pagamento";
  public const string ViewName = "viewFatturaPA_Pagamento";

  // Colonne tabella FatturaPA_Pagamento

  public const string TableField_ID = "IDFatturaPAPagamento";
  public const string TableField_IDFatturaPA = "IDFatturaPA";
  /// <summary>
  /// CodCondizione and CodModalita are codes; the view adds DescrCondizione and DescrModalita
  /// beside them, and the captions are declared for the description names, not for the codes.
  /// </summary>
  public const string TableField_CodCondizione = "CodCondizione";
  public const string TableField_Beneficiario = "Beneficiario";
  public const string TableField_CodModalita = "CodModalita";
  /// <summary>
  /// DataRifTermini, GGTermini and DataScadenza are three separately stored columns, and nothing in
  /// this class computes one from the others.
  /// </summary>
  public const string TableField_DataRifTermini = "DataRifTermini";
  public const string TableField_GGTermini = "GGTermini";
  public const string TableField_DataScadenza = "DataScadenza";
  public const string TableField_Importo = "Importo";
  /// <summary>
  /// IBAN, ABI and CAB each get a caption identical to the column name.
  /// </summary>
  public const string TableField_IBAN = "IBAN";
  public const string TableField_ABI = "ABI";
  public const string TableField_CAB = "CAB";
  public const string TableField_ScontoPagAnticipato = "ScontoPagAnticipato";
  public const string TableField_DataLimitePagAnticipato = "DataLimitePagAnticipato";
  public const string TableField_PenalitaPagRitardato = "PenalitaPagRitardato";
  public const string TableField_DataDecorrenzaPenale = "DataDecorrenzaPenale";
  /// <summary>
  /// Codice is declared after the payment columns and has the plain caption 'Codice' below.
  /// </summary>
  public const string TableField_Codice = "Codice";

  public const string TableField_TimeStampCol = "TimeStampCol";

  // Colonne da viewFatturaPA_Pagamento

  public const string TableField_DescrCondizione = "DescrCondizione";
  public const string TableField_DescrModalita = "DescrModalita";

  // Nomi campi (utili per la 'TidySqlGrid')

  public const string CaptionField_DescrCondizione = "Condizione";
  public const string CaptionField_Beneficiario = "Beneficiario";
  public const string CaptionField_DescrModalita = "Modalità";
  public const string CaptionField_DataRifTermini = "Data Riferimento Termini";
  public const string CaptionField_GGTermini = "Giorni Termini";
  public const string CaptionField_DataScadenza = "Data Scadenza";
  public const string CaptionField_Importo = "Importo";
  public const string CaptionField_IBAN = "IBAN";
  public const string CaptionField_ABI = "ABI";
  public const string CaptionField_CAB = "CAB";
  public const string CaptionField_ScontoPagAnticipato = "Sconto Pag. Anticipato";
  public const string CaptionField_DataLimitePagAnticipato = "Data Limite Pag. Anticipato";
  public const string CaptionField_PenalitaPagRitardato = "Penalità Pag. Ritardato";
  public const string CaptionField_DataDecorrenzaPenale = "Data Decorrenza Penale";
  public const string CaptionField_Codice = "Codice";
} // [FatturaPA_InfoPagamentoConst]
