/*
 * Names the Composizione table, its four columns and two captions. Apart from the table name and
 * the ID column, its strings are the same as those in ProvenienzeConst.
 */
namespace Sydadex.Base
{
	public class ComposizioniConst
	{
		public const string TableName					= "Composizione";

		public const string TableField_ID				= "IDComposizione";
		public const string TableField_Codice			= "Codice";
		public const string TableField_Descrizione		= "Descrizione";
		public const string TableField_TimeStampCol		= "TimeStampCol";

		public const string CaptionField_Codice			= "Codice";
		public const string CaptionField_Descrizione	= "Descrizione";
	}
}
