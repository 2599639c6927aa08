/*
 * Names the Fornitore_PagamentiScadenze table and view, their columns, and captions. The rows hold
 * IDPagamentoForn and IDScadenzaPagForn, the same strings as the ID columns of FornPagamentiConst
 * and FornScadenzePagConst, together with the Importo assigned. After TimeStampCol come many
 * columns describing the deadline, its document and the payment.
 */
using static Sydadex.Base.FornPagamentoScadenzeConst;
using System.Data.SqlTypes;

namespace Sydadex.Base
{
	public class FornPagamentoScadenzeConst
	{
		public const string TableName							= "Fornitore_PagamentiScadenze";
		public const string ViewName							= "viewFornitore_PagamentiScadenze";

		public const string TableField_ID						= "IDPagamentoScadenzaForn";
		/// <summary>
		/// Both of these columns reuse the exact ID strings of the payment and deadline tables, so
		/// joins can name each key once.
		/// </summary>
		public const string TableField_IDPagamentoForn			= "IDPagamentoForn";
		public const string TableField_IDScadenzaPagForn		= "IDScadenzaPagForn";
		public const string TableField_Importo					= "Importo";			// Importo imputato alla scadenza
		public const string TableField_TimeStampCol				= "TimeStampCol";

		/// <summary>
		/// The later names mirror columns of the deadline and payment classes, often with a suffix
		/// added. Data, for example, becomes DataScadenza or DataPagamento, and Importo becomes
		/// ImportoScadenza or ImportoPagamento.
		/// </summary>
		public const string TableField_IDFornScadenzaPagTestata		= "IDFornScadenzaPagTestata";
		public const string TableField_IDClienteFattScadenzaPagTestata	= "IDClienteFattScadenzaPagTestata";
		public const string TableField_DataScadenza						= "DataScadenza";
		public const string TableField_ImportoScadenza					= "ImportoScadenza";
		public const string TableField_IDPV														= "IDPV";
		public const string TableField_IDFornitore												= "IDFornitore";
		public const string TableField_DescrPV													= "DescrPV";
		public const string TableField_DataDoc													= "DataDoc";
		public const string TableField_NumeroDoc                                                = "NumeroDoc";
		public const string TableField_DescrTipoDoc                                             = "DescrTipoDoc";
		public const string TableField_TotaleDoc                                                = "TotaleDoc";
		/// <summary>
		/// The Pagamento suffix sets these columns apart from same-named deadline or document
		/// columns; NotaPagamento, for example, is distinct from the Nota of FornPagamentiConst.
		/// </summary>
		public const string TableField_DataPagamento											= "DataPagamento";
		public const string TableField_DescrTipoPagamento										= "DescrTipoPagamento";
		public const string TableField_ImportoPagamento											= "ImportoPagamento";
		public const string TableField_DescrContoCorrentePagamento								= "DescrContoCorrentePagamento";
		public const string TableField_NumeroAssegnoPagamento									= "NumeroAssegnoPagamento";
		public const string TableField_CROBonificoPagamento										= "CROBonificoPagamento";
		public const string TableField_DataValutaPagamento										= "DataValutaPagamento";
		public const string TableField_InfoAggiuntivePagamento									= "InfoAggiuntivePagamento";
		public const string TableField_NotaPagamento											= "NotaPagamento";

		/// <summary>
		/// Several captions share one text. DataScadenza, Data and DataPagamento all show Data;
		/// ImportoScadenza, ImportoDoc and ImportoPagamento all show Importo; and both DescrTipo
		/// captions show Tipo. Headers alone therefore do not tell these columns apart.
		/// </summary>
		public const string CaptionField_DataScadenza				= "Data";
		public const string CaptionField_ImportoScadenza			= "Importo";
		/// <summary>
		/// The amount assigned to the deadline is labelled Importo Pagato.
		/// </summary>
		public const string CaptionField_Importo					= "Importo Pagato";
		public const string CaptionField_DescrPV					= "Descr. PV";
		public const string CaptionField_Data						= "Data";
		/// <summary>
		/// CaptionField_Data, CaptionField_Numero and CaptionField_ImportoDoc have no TableField
		/// constant with the same suffix in this class.
		/// </summary>
		public const string CaptionField_Numero						= "Numero";
		public const string CaptionField_DescrContoCorrentePagamento = "Conto Corrente";
		public const string CaptionField_DescrTipoPagamento			= "Tipo";
		public const string CaptionField_DescrTipoDoc				= "Tipo";
		public const string CaptionField_ImportoDoc					= "Importo";
		public const string CaptionField_DataPagamento				= "Data";
		public const string CaptionField_NumeroAssegnoPagamento		= "Numero Assegno";
		public const string CaptionField_CROBonificoPagamento		= "CRO Bonifico";
		public const string CaptionField_DataValutaPagamento		= "Data Valuta";
		public const string CaptionField_ImportoPagamento			= "Importo";
		public const string CaptionField_InfoAggiuntivePagamento	= "Info Aggiuntive";
		public const string CaptionField_NotaPagamento				= "Nota";
	}
}
