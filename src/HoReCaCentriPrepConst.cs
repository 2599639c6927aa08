/*
 * Names the HoReCa_CentroPreparazione table and its view, its five columns, the CodPV and DescrPV
 * columns, and four captions. The CodPV and DescrPV strings and their captions are the same as in
 * HoReCaRepartiConst.
 */
namespace Sydadex.Base
{
	public class HoReCaCentriPrepConst
	{
		public const string TableName					= "HoReCa_CentroPreparazione";
		public const string ViewName					= "viewHoReCa_CentroPreparazione";

		public const string TableField_ID				= "IDHoReCaCentroPrep";
		public const string TableField_IDPV				= "IDPV";	
		public const string TableField_Codice			= "Codice";
		public const string TableField_Descrizione		= "Descrizione";
		public const string TableField_TimeStampCol		= "TimeStampCol";

		public const string TableField_CodPV			= "CodPV";
		public const string TableField_DescrPV			= "DescrPV";

		public const string CaptionField_Codice			= "Codice";
		public const string CaptionField_Descrizione	= "Descrizione";
		public const string CaptionField_CodPV			= "Codice P.V.";
		public const string CaptionField_DescrPV		= "Descr. P.V.";
	}
}
