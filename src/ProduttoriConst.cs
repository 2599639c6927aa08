/*
 * Names the Produttore table, its columns and their captions, with no view name. Contact details
 * are flattened into five numbered Referente groups. Each group has six columns: Nominativo,
 * Titolo, NumTelUff, NumTelCell, NumTelFax and IndEMail. Every column in those groups has its own
 * numbered caption. The address, PartitaIVA, image and note columns sit outside the groups, and of
 * these only Nota gets a caption.
 */
namespace Sydadex.Base
{
	public class ProduttoriConst
	{
		/// <summary>
		/// These values are const, so callers hold inlined copies, and a changed string reaches
		/// them only after they are rebuilt.
		/// </summary>
		public const string TableName								= "Produttore";

		public const string TableField_ID							= "IDProduttore";
		public const string TableField_Codice						= "Codice";
		public const string TableField_Descrizione					= "Descrizione";
		/// <summary>
		/// Indirizzo, Citta and CAP give one address per producer. There is no Provincia column
		/// here, unlike FornitoriConst.
		/// </summary>
		public const string TableField_Indirizzo					= "Indirizzo";
		public const string TableField_Citta						= "Citta";
		public const string TableField_CAP							= "CAP";
		public const string TableField_PartitaIVA					= "PartitaIVA";
		/// <summary>
		/// Every group follows the pattern Referente{n}_{part} as fixed strings. Code that walks
		/// the contacts must either pick each constant explicitly or compose the same text from the
		/// group number and part name.
		/// </summary>
		public const string TableField_Referente1_Nominativo		= "Referente1_Nominativo";
		public const string TableField_Referente1_Titolo			= "Referente1_Titolo";
		public const string TableField_Referente1_NumTelUff			= "Referente1_NumTelUff";
		public const string TableField_Referente1_NumTelCell		= "Referente1_NumTelCell";
		public const string TableField_Referente1_NumTelFax			= "Referente1_NumTelFax";
		public const string TableField_Referente1_IndEMail			= "Referente1_IndEMail";
		public const string TableField_Referente2_Nominativo		= "Referente2_Nominativo";
		public const string TableField_Referente2_Titolo			= "Referente2_Titolo";
		public const string TableField_Referente2_NumTelUff			= "Referente2_NumTelUff";
		public const string TableField_Referente2_NumTelCell		= "Referente2_NumTelCell";
		public const string TableField_Referente2_NumTelFax			= "Referente2_NumTelFax";
		public const string TableField_Referente2_IndEMail			= "Referente2_IndEMail";
		public const string TableField_Referente3_Nominativo		= "Referente3_Nominativo";
		public const string TableField_Referente3_Titolo			= "Referente3_Titolo";
		public const string TableField_Referente3_NumTelUff			= "Referente3_NumTelUff";
		public const string TableField_Referente3_NumTelCell		= "Referente3_NumTelCell";
		public const string TableField_Referente3_NumTelFax			= "Referente3_NumTelFax";
		public const string TableField_Referente3_IndEMail			= "Referente3_IndEMail";
		public const string TableField_Referente4_Nominativo		= "Referente4_Nominativo";
		public const string TableField_Referente4_Titolo			= "Referente4_Titolo";
		public const string TableField_Referente4_NumTelUff			= "Referente4_NumTelUff";
		public const string TableField_Referente4_NumTelCell		= "Referente4_NumTelCell";
		public const string TableField_Referente4_NumTelFax			= "Referente4_NumTelFax";
		public const string TableField_Referente4_IndEMail			= "Referente4_IndEMail";
		/// <summary>
		/// Referente5 is the last group, and no constant names a higher number. Adding a sixth
		/// contact would take six new column constants and six new captions to keep the same shape.
		/// </summary>
		public const string TableField_Referente5_Nominativo		= "Referente5_Nominativo";
		public const string TableField_Referente5_Titolo			= "Referente5_Titolo";
		public const string TableField_Referente5_NumTelUff			= "Referente5_NumTelUff";
		public const string TableField_Referente5_NumTelCell		= "Referente5_NumTelCell";
		public const string TableField_Referente5_NumTelFax			= "Referente5_NumTelFax";
		public const string TableField_Referente5_IndEMail			= "Referente5_IndEMail";
		/// <summary>
		/// PathImmagine and FLImgToEComm sit next to each other, and neither gets a caption below.
		/// </summary>
		public const string TableField_PathImmagine					= "PathImmagine";
		public const string TableField_FLImgToEComm					= "FLImgToEComm";
		public const string TableField_Nota							= "Nota";
		public const string TableField_TimeStampCol					= "TimeStampCol";

		/// <summary>
		/// Codice and Descrizione keep their column text as captions. The contact captions insert a
		/// space before the group number and shorten the phone and mail parts:
		/// Referente1_NumTelUff, for example, is shown as Referente 1 Num. Tel. Uff.
		/// </summary>
		public const string CaptionField_Codice						= "Codice";
		public const string CaptionField_Descrizione					= "Descrizione";
		/// <summary>
		/// Having one caption per numbered column lets a grid show all thirty contact columns with
		/// distinct headers. FornitoriConst differs here, because one unnumbered caption serves
		/// every group.
		/// </summary>
		public const string CaptionField_Referente1_Nominativo		= "Referente 1 Nominativo";
		public const string CaptionField_Referente1_Titolo			= "Referente 1 Titolo";
		public const string CaptionField_Referente1_NumTelUff		= "Referente 1 Num. Tel. Uff.";
		public const string CaptionField_Referente1_NumTelCell		= "Referente 1 Num. Tel. Cell.";
		public const string CaptionField_Referente1_NumTelFax		= "Referente 1 Num. Tel. Fax";
		public const string CaptionField_Referente1_IndEMail		= "Referente 1 Ind. E-Mail";
		public const string CaptionField_Referente2_Nominativo		= "Referente 2 Nominativo";
		public const string CaptionField_Referente2_Titolo			= "Referente 2 Titolo";
		public const string CaptionField_Referente2_NumTelUff		= "Referente 2 Num. Tel. Uff.";
		public const string CaptionField_Referente2_NumTelCell		= "Referente 2 Num. Tel. Cell.";
		public const string CaptionField_Referente2_NumTelFax		= "Referente 2 Num. Tel. Fax";
		public const string CaptionField_Referente2_IndEMail		= "Referente 2 Ind. E-Mail";
		public const string CaptionField_Referente3_Nominativo		= "Referente 3 Nominativo";
		public const string CaptionField_Referente3_Titolo			= "Referente 3 Titolo";
		public const string CaptionField_Referente3_NumTelUff		= "Referente 3 Num. Tel. Uff.";
		public const string CaptionField_Referente3_NumTelCell		= "Referente 3 Num. Tel. Cell.";
		public const string CaptionField_Referente3_NumTelFax		= "Referente 3 Num. Tel. Fax";
		public const string CaptionField_Referente3_IndEMail		= "Referente 3 Ind. E-Mail";
		public const string CaptionField_Referente4_Nominativo		= "Referente 4 Nominativo";
		public const string CaptionField_Referente4_Titolo			= "Referente 4 Titolo";
		public const string CaptionField_Referente4_NumTelUff		= "Referente 4 Num. Tel. Uff.";
		public const string CaptionField_Referente4_NumTelCell		= "Referente 4 Num. Tel. Cell.";
		public const string CaptionField_Referente4_NumTelFax		= "Referente 4 Num. Tel. Fax";
		public const string CaptionField_Referente4_IndEMail		= "Referente 4 Ind. E-Mail";
		public const string CaptionField_Referente5_Nominativo		= "Referente 5 Nominativo";
		public const string CaptionField_Referente5_Titolo			= "Referente 5 Titolo";
		public const string CaptionField_Referente5_NumTelUff		= "Referente 5 Num. Tel. Uff.";
		public const string CaptionField_Referente5_NumTelCell		= "Referente 5 Num. Tel. Cell.";
		public const string CaptionField_Referente5_NumTelFax		= "Referente 5 Num. Tel. Fax";
		public const string CaptionField_Referente5_IndEMail		= "Referente 5 Ind. E-Mail";
		/// <summary>
		/// Nota is the only caption after the contact block.
		/// </summary>
		public const string CaptionField_Nota							= "Nota";
	}
}
