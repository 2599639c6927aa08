/*
 * Names the HoReCa_Reparto table and the viewHoReCa_Reparto view, then lists their column names in
 * groups. The table's own columns come first, then the Tasto columns, then Cod and Aliquota
 * columns for the two IDAliquotaIVA columns. After those come the columns marked for the view, and
 * last the captions for grid headers.
 */
namespace Sydadex.Base
{
	public class HoReCaRepartiConst
	{
		public const string TableName						= "HoReCa_Reparto";
		public const string ViewName						= "viewHoReCa_Reparto";

		/// <summary>
		/// IDPV and IDRepartoCassa have the same text as same-named columns elsewhere, such as IDPV
		/// in RegCassaRiepiloghiIVAConst, so joins can use one name on both sides.
		/// </summary>
		public const string TableField_ID					= "IDHoReCaReparto";
		public const string TableField_IDPV					= "IDPV";
		public const string TableField_IDRepartoCassa		= "IDRepartoCassa";
		public const string TableField_Codice				= "Codice";
		public const string TableField_Descrizione			= "Descrizione";
		public const string TableField_FLLotterie			= "FLLotterie";
		public const string TableField_FLBanco				= "FLBanco";
		public const string TableField_FLTavoli				= "FLTavoli";
		public const string TableField_FLProfiloTerm1		= "FLProfiloTerm1";
		public const string TableField_FLProfiloTerm2		= "FLProfiloTerm2";
		public const string TableField_FLProfiloTerm3		= "FLProfiloTerm3";
		/// <summary>
		/// Vendita and Mescita each have their own ID column, and the Cod and Aliquota constants
		/// further down repeat the same split, one pair for each.
		/// </summary>
		public const string TableField_IDAliquotaIVAVendita = "IDAliquotaIVAVendita";
		public const string TableField_IDAliquotaIVAMescita = "IDAliquotaIVAMescita";

		/// <summary>
		/// The Tasto columns share one prefix. TastoFontFLPredefinito and TastoFontFLGrassetto also
		/// carry the FL prefix used by this class's other flag columns.
		/// </summary>
		public const string TableField_TastoCodDimensione			= "TastoCodDimensione";
		public const string TableField_TastoColoreSfondo			= "TastoColoreSfondo";
		public const string TableField_TastoColoreCarattere			= "TastoColoreCarattere";
		public const string TableField_TastoFontFLPredefinito		= "TastoFontFLPredefinito";
		public const string TableField_TastoFontSize				= "TastoFontSize";
		public const string TableField_TastoFontName				= "TastoFontName";
		public const string TableField_TastoFontFLGrassetto			= "TastoFontFLGrassetto";
		public const string TableField_TimeStampCol					= "TimeStampCol";

		public const string TableField_CodAliquotaIVAVendita		= "CodAliquotaIVAVendita";
		public const string TableField_AliquotaIVAVendita			= "AliquotaIVAVendita";
		public const string TableField_CodAliquotaIVAMescita		= "CodAliquotaIVAMescita";
		public const string TableField_AliquotaIVAMescita			= "AliquotaIVAMescita";

		//	FIELD PER TABELLA VIEW
		public const string TableField_CodPV						= "CodPV";
		/// <summary>
		/// CodPV, DescrPV, CodRepCassa and DescrRepCassa get captions below, but FLTabacchi gets
		/// none.
		/// </summary>
		public const string TableField_DescrPV						= "DescrPV";
		public const string TableField_CodRepCassa					= "CodRepCassa";
		public const string TableField_DescrRepCassa				= "DescrRepCassa";
		public const string TableField_FLTabacchi					= "FLTabacchi";
	
		/// <summary>
		/// Codice and Descrizione keep the column text as their caption. The view columns get
		/// shortened labels with dots, such as Descr. Rep. Cassa.
		/// </summary>
		public const string CaptionField_Codice						= "Codice";
		public const string CaptionField_Descrizione				= "Descrizione";
		public const string CaptionField_CodPV						= "Codice P.V.";
		public const string CaptionField_DescrPV					= "Descr. P.V.";
		public const string CaptionField_CodRepCassa				= "Codice Rep. Cassa";
		public const string CaptionField_DescrRepCassa				= "Descr. Rep. Cassa";
	}
}
