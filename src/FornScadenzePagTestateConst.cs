/*
 * Names the Fornitore_ScadenzarioPagamenti_Testata table and view, its columns and six captions.
 * It has no TimeStampCol constant, although most other classes here define one.
 */
using static Sydadex.Base.FornScadenzePagTestateConst;

namespace Sydadex.Base
{
	public class FornScadenzePagTestateConst
	{
		public const string TableName = "Fornitore_ScadenzarioPagamenti_Testata";
		public const string ViewName = "viewFornitore_ScadenzarioPagamenti_Testata";

		/// <summary>
		/// The text IDFornScadenzaPagTestata appears again as a column in both FornScadenzePagConst
		/// and FornPagamentoScadenzeConst.
		/// </summary>
		public const string TableField_ID = "IDFornScadenzaPagTestata";
		public const string TableField_IDFornitore = "IDFornitore";
		public const string TableField_CodFornitore = "CodFornitore";
		public const string TableField_DescrFornitore = "DescrFornitore";
		public const string TableField_Data = "Data";
		public const string TableField_Importo = "Importo";
		/// <summary>
		/// Importo, ImportoPagato and ImportoPagare use the same column strings as in
		/// FornScadenzePagConst.
		/// </summary>
		public const string TableField_ImportoPagato = "ImportoPagato";
		public const string TableField_ImportoPagare = "ImportoPagare";
		public const string TableField_FLPagata = "FLPagata";

		public const string CaptionField_DescrFornitore		= "Fornitore";
		public const string CaptionField_Data = "Data";
		public const string CaptionField_Importo = "Importo Rata";
		public const string CaptionField_ImportoPagato = "Importo Pagato";
		public const string CaptionField_ImportoPagare = "Importo Pagare";
		public const string CaptionField_FLPagata = "Pagata";
	}
}
