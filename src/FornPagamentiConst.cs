/*
 * Names the Fornitore_Pagamenti table and view, the table's own columns, and further columns such
 * as the supplier and account descriptions and the total Importo, along with the captions for
 * their headers.
 */
using static Sydadex.Base.FornPagamentiConst;
using System.Data.SqlTypes;

namespace Sydadex.Base
{
	/// <summary>
	/// costanti tabella Fornitore_Pagamenti  (Pagamenti documenti di acquisto)
	/// </summary>
	public class FornPagamentiConst
	{
		public const string TableName							= "Fornitore_Pagamenti";
		public const string ViewName							= "viewFornitore_Pagamenti";

		/// <summary>
		/// TableField_ID equals FornPagamentoScadenzeConst.TableField_IDPagamentoForn, and
		/// IDFornitore equals FornitoriConst.TableField_ID.
		/// </summary>
		public const string TableField_ID						= "IDPagamentoForn";
		public const string TableField_IDFornitore				= "IDFornitore";
		public const string TableField_CodTipo					= "CodTipo";
		public const string TableField_Data						= "Data";
		/// <summary>
		/// IDContoCorrente has no caption, while DescrContoCorrente below is shown as Conto
		/// Corrente.
		/// </summary>
		public const string TableField_IDContoCorrente			= "IDContoCorrente";
		public const string TableField_NumeroAssegno			= "NumeroAssegno";
		public const string TableField_CROBonifico				= "CROBonifico";
		public const string TableField_DataValuta				= "DataValuta";
		public const string TableField_InfoAggiuntive			= "InfoAggiuntive";
		public const string TableField_Nota						= "Nota";
		public const string TableField_TimeStampCol				= "TimeStampCol";

		/// <summary>
		/// CodForn and DescrForn are shorter than the CodFornitore and DescrFornitore columns of
		/// the deadline classes, so these strings cannot be swapped for those.
		/// </summary>
		public const string TableField_CodForn					= "CodForn";
		public const string TableField_DescrForn				= "DescrForn";			// info
		public const string TableField_DescrContoCorrente		= "DescrContoCorrente"; // info
		public const string TableField_DescrTipo				= "DescrTipo";			// info
		public const string TableField_Importo					= "Importo";			// Importo tot. del pagamento
		/// <summary>
		/// Note the lower-case s after ID in this name; code must match that spelling exactly.
		/// </summary>
		public const string TableField_IDsScadenzePagamento		= "IDsScadenzePagamento";

		public const string CaptionField_CodForn				= "Cod. Fornitore";
		public const string CaptionField_DescrForn				= "Descr. Fornitore";
		public const string CaptionField_DescrContoCorrente		= "Conto Corrente";
		public const string CaptionField_DescrTipo				= "Tipo";
		public const string CaptionField_Data					= "Data";
		public const string CaptionField_NumeroAssegno			= "Numero Assegno";
		public const string CaptionField_CROBonifico			= "CRO Bonifico";
		public const string CaptionField_DataValuta				= "Data Valuta";
		public const string CaptionField_Importo				= "Importo";
		public const string CaptionField_InfoAggiuntive			= "Info Aggiuntive";
		public const string CaptionField_Nota					= "Nota";
	}
}
