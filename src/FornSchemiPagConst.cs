/*
 * Names the Fornitore_SchemaPagamento table, its view and its columns, with DescrTipoPagamento set
 * apart after the table's own columns, followed by five captions.
 */
namespace Sydadex.Base
{
	public class FornSchemiPagConst
	{
		public const string TableName							= "Fornitore_SchemaPagamento";
		/// <summary>
		/// This constant is spelled viewName with a lower-case v, unlike ViewName in most classes
		/// here, and since C# is case-sensitive callers must use that exact identifier.
		/// </summary>
		public const string viewName							= "viewFornitore_SchemaPagamento";

		/// <summary>
		/// This same string is also the IDSchemaPagForn constant in FornitoriConst and in
		/// FornSchemaPagRateConst.
		/// </summary>
		public const string TableField_ID						= "IDSchemaPagForn";
		public const string TableField_Codice					= "Codice";
		public const string TableField_Descrizione				= "Descrizione";
		public const string TableField_CodTipoPagamento			= "CodTipoPagamento";
		public const string TableField_FLDefault				= "FLDefault";
		public const string TableField_FLBuildin				= "FLBuildin";
		public const string TableField_FLNoteCredito			= "FLNoteCredito";
		public const string TableField_Nota						= "Nota";
		public const string TableField_TimeStampCol				= "TimeStampCol";


		public const string TableField_DescrTipoPagamento	= "DescrTipoPagamento";

		public const string CaptionField_Codice					= "Codice";
		public const string CaptionField_Descrizione			= "Descrizione";
		public const string CaptionField_FLDefault				= "Predefinito";
		public const string CaptionField_Nota					= "Nota";
		public const string CaptionField_DescrTipoPagamento		= "Tipo";
	}
}
