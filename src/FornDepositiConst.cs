/*
 * Names the Fornitore_Depositi table, its columns and three captions. Its IDFornitore has the same
 * text as FornitoriConst.TableField_ID, so it can be matched by name to the supplier's ID column.
 */
namespace Sydadex.Base
{
	public class FornDepositiConst
	{
		public const string TableName					= "Fornitore_Depositi";

		public const string TableField_ID				= "IDDepositoForn";
		public const string TableField_IDFornitore		= "IDFornitore";
		public const string TableField_Descrizione		= "Descrizione";
		public const string TableField_Codice			= "Codice";
		public const string TableField_IDReparti		= "IDReparti";
		public const string TableField_Nota				= "Nota";
		public const string TableField_TimeStampCol		= "TimeStampCol";

		public const string CaptionField_Codice			= "Codice";
		public const string CaptionField_Descrizione	= "Descrizione";
		public const string CaptionField_Nota			= "Nota";
	}
}
