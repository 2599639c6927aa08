/*
 * Names the UnitaMisura table and its columns. Unlike most classes here, it defines no view name
 * and no captions.
 */
namespace Sydadex.Base
{
	public class UnitaMisuraConst
	{
		public const string TableName					= "UnitaMisura";

		public const string TableField_ID				= "IDUnitaMisura";
		public const string TableField_Codice			= "Codice";
		public const string TableField_Descrizione		= "Descrizione";
		public const string TableField_Sigla			= "Sigla";
		/// <summary>
		/// SiglaUMRif and CoefConvUMRif are two separate columns on each unit row.
		/// </summary>
		public const string TableField_SiglaUMRif		= "SiglaUMRif";
		public const string TableField_FLImballo		= "FLImballo";
		/// <summary>
		/// The four FLUMVend flags (Corpo, Peso, Lun and Vol) are each a column of their own rather
		/// than one coded value.
		/// </summary>
		public const string TableField_FLUMVendCorpo	= "FLUMVendCorpo";
		public const string TableField_FLUMVendPeso		= "FLUMVendPeso";
		public const string TableField_FLUMVendLun		= "FLUMVendLun";
		public const string TableField_FLUMVendVol		= "FLUMVendVol";
		public const string TableField_FLDefault		= "FLDefault";
		public const string TableField_CoefConvUMRif	= "CoefConvUMRif";
		public const string TableField_Ordinamento		= "Ordinamento";
		public const string TableField_TimeStampCol		= "TimeStampCol";
	}
}
