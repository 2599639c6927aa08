/*
 * Names the Fornitore_ScadenzarioPagamenti table and view and their columns, with captions for
 * grid headers. The table's own seven columns come first. A longer set of PV, document, supplier
 * and payment columns follows. Several ID columns share their exact text with the rate, header and
 * payment classes, so rows can be matched to those tables by column name.
 */
using static Sydadex.Base.FornScadenzePagConst;
using System.Data.SqlTypes;

namespace Sydadex.Base
{
	/// <summary>
	/// tabella Fornitore_ScadenzarioPagamenti (scadenze pagamento documenti di acquisto)
	/// </summary>
	public class FornScadenzePagConst
	{
		public const string TableName							= "Fornitore_ScadenzarioPagamenti";
		public const string viewName							= "viewFornitore_ScadenzarioPagamenti";

		public const string TableField_ID						= "IDScadenzaPagForn";
		/// <summary>
		/// This string equals FornSchemaPagRateConst.TableField_ID. TableField_ID here, in turn,
		/// equals FornPagamentoScadenzeConst.TableField_IDScadenzaPagForn.
		/// </summary>
		public const string TableField_IDSchemaPagFornRata		= "IDSchemaPagFornRata";
		public const string TableField_IDDoc					= "IDDoc";
		public const string TableField_Data						= "Data";
		public const string TableField_Importo					= "Importo";
		public const string TableField_Nota						= "Nota";
		public const string TableField_TimeStampCol				= "TimeStampCol";

		/// <summary>
		/// This column also appears, with the same text, in FornPagamentoScadenzeConst.
		/// </summary>
		public const string TableField_IDClienteFattScadenzaPagTestata	= "IDClienteFattScadenzaPagTestata";
		public const string TableField_CodPV													= "CodPV";
		public const string TableField_DescrPV													= "DescrPV";
		public const string TableField_IDFornitore												= "IDFornitore";
		public const string TableField_IDPV														= "IDPV";
		public const string TableField_NumeroDoc												= "NumeroDoc";
		public const string TableField_DataDoc													= "DataDoc";
		public const string TableField_CodTipoDoc												= "CodTipoDoc";
		public const string TableField_DescrTipoDoc												= "DescrTipoDoc";
		public const string TableField_TotaleDoc												= "TotaleDoc";
		public const string TableField_Descrizione												= "Descrizione";			// descr. schema pagamento
		public const string TableField_CodTipoPagamento											= "CodTipoPagamento";
		public const string TableField_DescrTipoPagamento										= "DescrTipoPagamento";
		public const string TableField_CodFornitore												= "CodFornitore";			// cod. fornitore
		public const string TableField_DescrFornitore											= "DescrFornitore";			// descr. fornitore
		public const string TableField_ImportoPagato											= "ImportoPagato";			// importo pagato
		/// <summary>
		/// This string equals FornScadenzePagTestateConst.TableField_ID.
		/// </summary>
		public const string TableField_IDFornScadenzaPagTestata								= "IDFornScadenzaPagTestata";
		public const string TableField_FLPagata													= "FLPagata";
		/// <summary>
		/// For example, a rate with Importo 500 and ImportoPagato 200 gives ImportoPagare 300.
		/// FLPagata is a separate column, and nothing in this class ties it to that value.
		/// </summary>
		public const string TableField_ImportoPagare											= "ImportoPagare";			// = Importo -ImportoPagato
		public const string TableField_ElencoPagamenti											= "ElencoPagamenti";			// elenco pagamenti

		/// <summary>
		/// CaptionField_Tipo, CaptionField_Numero and CaptionField_Totale have no TableField
		/// constant with the same suffix in this class.
		/// </summary>
		public const string CaptionField_DescrFornitore				= "Fornitore";
		public const string CaptionField_Tipo						= "Tipo";
		public const string CaptionField_DescrTipoPagamento			= "Tipo Pagamento";
		public const string CaptionField_Data						= "Data";
		/// <summary>
		/// The Importo column is labelled Importo Rata rather than with its column name.
		/// </summary>
		public const string CaptionField_Importo					= "Importo Rata";
		public const string CaptionField_CodPV						= "Cod. PV";
		public const string CaptionField_DescrPV					= "Descr. PV";
		public const string CaptionField_NumeroDoc					= "Numero Doc.";
		public const string CaptionField_Numero						= "Numero";
		public const string CaptionField_DataDoc					= "Data Doc.";
		public const string CaptionField_DescrTipoDoc				= "Tipo Doc.";
		public const string CaptionField_TotaleDoc					= "Totale Doc.";
		public const string CaptionField_Totale						= "Totale";
		public const string CaptionField_ImportoPagato				= "Importo Pagato";
		public const string CaptionField_ImportoPagare				= "Importo Pagare";
		public const string CaptionField_FLPagata					= "Pagata";
		public const string CaptionField_ElencoPagamenti			= "Pagamenti";


	}
}
