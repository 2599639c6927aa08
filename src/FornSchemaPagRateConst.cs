/*
 * Names the Fornitore_SchemaPagamento_Rata table and view, its columns, and captions for its five
 * value columns.
 */
namespace Sydadex.Base
{
	public class FornSchemaPagRateConst
	{
		public const string TableName							= "Fornitore_SchemaPagamento_Rata";
		public const string viewName							= "viewFornitore_SchemaPagamento_Rata";

		public const string TableField_ID						= "IDSchemaPagFornRata";
		/// <summary>
		/// This string equals FornSchemiPagConst.TableField_ID. The rate's own ID,
		/// IDSchemaPagFornRata, appears again as a column in FornScadenzePagConst.
		/// </summary>
		public const string TableField_IDSchemaPagForn			= "IDSchemaPagForn";
		public const string TableField_Giorni					= "Giorni";
		public const string TableField_Percentuale				= "Percentuale";
		public const string TableField_FLFineMese				= "FLFineMese";
		/// <summary>
		/// CostoAggVal and CostoAggPerc are separate columns, and each has its own caption.
		/// </summary>
		public const string TableField_CostoAggVal				= "CostoAggVal";
		public const string TableField_CostoAggPerc				= "CostoAggPerc";
		public const string TableField_TimeStampCol				= "TimeStampCol";

		public const string CaptionField_Giorni					= "Giorni";
		public const string CaptionField_Percentuale			= "Percentuale";
		public const string CaptionField_FLFineMese				= "Fine Mese";
		public const string CaptionField_CostoAggVal			= "Costo Agg. Val.";
		public const string CaptionField_CostoAggPerc			= "Costo Agg. Perc.";

	}
}
