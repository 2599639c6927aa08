/*
 * Names the Provenienza table, its four columns, and captions for Codice and Descrizione whose
 * text matches the column names.
 */
namespace Sydadex.Base
{
	public class ProvenienzeConst
	{
		public const string TableName					= "Provenienza";

		public const string TableField_ID				= "IDProvenienza";
		public const string TableField_Codice			= "Codice";
		public const string TableField_Descrizione		= "Descrizione";
		public const string TableField_TimeStampCol		= "TimeStampCol";

		public const string CaptionField_Codice			= "Codice";
		public const string CaptionField_Descrizione	= "Descrizione";
	}
}
