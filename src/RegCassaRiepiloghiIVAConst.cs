/*
 * Defines compile-time string constants naming the RegistratoreCassa_RiepilogoIVA table, its view,
 * its columns and the captions for four of them. Nothing here runs; callers read these names when
 * they build queries or grids.
 */
namespace Sydadex.Base
{
	public class RegCassaRiepiloghiIVAConst
	{
		/// <summary>
		/// Because these values are const, each calling assembly gets a copy at compile time, so a
		/// renamed column takes effect there only after a rebuild.
		/// </summary>
		public const string TableName = "RegistratoreCassa_RiepilogoIVA";
		public const string ViewName = "viewRegistratoreCassa_RiepilogoIVA";

		public const string TableField_ID					= "IDRegCassaRiepilogoIVA";
		public const string TableField_IDRegCassaEOD		= "IDRegCassaEOD";
		public const string TableField_Aliquota				= "Aliquota";
		public const string TableField_Imponibile			= "Imponibile";
		public const string TableField_Imposta				= "Imposta";
		public const string TableField_Totale				= "Totale";
		public const string TableField_FLEsportato			= "FLEsportato";
		public const string TableField_TimeStampCol			= "TimeStampCol";
		public const string TableField_IDPV					= "IDPV";
		public const string TableField_CodPV				= "CodPV";
		public const string TableField_CodRegCassa			= "CodRegCassa";
		public const string TableField_NumChiusura			= "NumChiusura";
		public const string TableField_Data					= "Data";

		/// <summary>
		/// Only four columns get a caption, and each caption has the same text as its column name.
		/// </summary>
		public const string CaptionField_Aliquota			= "Aliquota";
		public const string CaptionField_Imponibile			= "Imponibile";
		public const string CaptionField_Imposta			= "Imposta";
		public const string CaptionField_Totale				= "Totale";
	}
}
