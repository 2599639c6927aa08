/*
 * Names the Fornitore table, its view, its columns and their captions. The columns cover codes and
 * tax identifiers, address and phone, file settings for Anag, Doc and Ordini, five Referente
 * contact groups, bank account columns and a set of FL flags. IDSchemaPagForn has the same text as
 * FornSchemiPagConst.TableField_ID. The Referente captions carry no group number, so each caption
 * is shared by the matching column of every group.
 */
using System.Data.Common;
using static Sydadex.Base.FornitoriConst;

namespace Sydadex.Base
{
	/// <summary>
	/// As with the other classes here, these const values are compiled into their callers, so a
	/// change needs those callers rebuilt.
	/// </summary>
	public class FornitoriConst
	{
		public const string TableName						= "Fornitore";
		public const string ViewName						= "viewFornitore";

		public const string TableField_ID					= "IDFornitore";
		/// <summary>
		/// Codice, Descrizione and RagioneSociale are three distinct columns, and each has its own
		/// caption below.
		/// </summary>
		public const string TableField_Codice				= "Codice";
		public const string TableField_Descrizione			= "Descrizione";
		public const string TableField_CodPriorita			= "CodPriorita";
		public const string TableField_RagioneSociale		= "RagioneSociale";
		public const string TableField_Indirizzo			= "Indirizzo";
		public const string TableField_Citta				= "Citta";
		public const string TableField_CAP					= "CAP";
		public const string TableField_Provincia			= "Provincia";
		public const string TableField_IndirizzoMail		= "IndirizzoMail";
		public const string TableField_Telefono1			= "Telefono1";
		public const string TableField_Telefono2			= "Telefono2";
		public const string TableField_PartitaIVA			= "PartitaIVA";
		public const string TableField_CodiceFiscale		= "CodiceFiscale";
		/// <summary>
		/// The file columns come in three parallel sets, for Anag, Doc and Ordini, each made of a
		/// CodTipoFile, PathFile and File column. DataImportAnag exists only for the Anag set.
		/// </summary>
		public const string TableField_CodTipoFileAnag		= "CodTipoFileAnag";
		public const string TableField_CodTipoFileDoc		= "CodTipoFileDoc";
		public const string TableField_CodTipoFileOrdini	= "CodTipoFileOrdini";
		public const string TableField_PathFileAnag			= "PathFileAnag";
		public const string TableField_PathFileDoc			= "PathFileDoc";
		public const string TableField_PathFileOrdini		= "PathFileOrdini";
		public const string TableField_FileAnag				= "FileAnag";
		public const string TableField_FileDoc				= "FileDoc";
		public const string TableField_FileOrdini			= "FileOrdini";
		public const string TableField_DataImportAnag		= "DataImportAnag";
		public const string TableField_IDUnitaMisuraAcq		= "IDUnitaMisuraAcq";
		public const string TableField_FLPrezziCartone		= "FLPrezziCartone";
		public const string TableField_FLVarArtInfo			= "FLVarArtInfo";
		/// <summary>
		/// This string equals FornSchemiPagConst.TableField_ID, so a join between the two tables
		/// can use this one column name on both sides.
		/// </summary>
		public const string TableField_IDSchemaPagForn		= "IDSchemaPagForn";

		// Rappresentate
		public const string TableField_Referente1_Nominativo = "Referente1_Nominativo";
		public const string TableField_Referente1_Titolo     = "Referente1_Titolo";
		public const string TableField_Referente1_NumTelUff  = "Referente1_NumTelUff";
		public const string TableField_Referente1_NumTelCell = "Referente1_NumTelCell";
		public const string TableField_Referente1_NumTelFax  = "Referente1_NumTelFax";
		public const string TableField_Referente1_IndEMail   = "Referente1_IndEMail";

		public const string TableField_Referente2_Nominativo = "Referente2_Nominativo";
		public const string TableField_Referente2_Titolo     = "Referente2_Titolo";
		public const string TableField_Referente2_NumTelUff  = "Referente2_NumTelUff";
		public const string TableField_Referente2_NumTelCell = "Referente2_NumTelCell";
		public const string TableField_Referente2_NumTelFax  = "Referente2_NumTelFax";
		public const string TableField_Referente2_IndEMail   = "Referente2_IndEMail";

		public const string TableField_Referente3_Nominativo = "Referente3_Nominativo";
		public const string TableField_Referente3_Titolo     = "Referente3_Titolo";
		public const string TableField_Referente3_NumTelUff  = "Referente3_NumTelUff";
		public const string TableField_Referente3_NumTelCell = "Referente3_NumTelCell";
		public const string TableField_Referente3_NumTelFax  = "Referente3_NumTelFax";
		public const string TableField_Referente3_IndEMail   = "Referente3_IndEMail";

		public const string TableField_Referente4_Nominativo = "Referente4_Nominativo";
		public const string TableField_Referente4_Titolo     = "Referente4_Titolo";
		public const string TableField_Referente4_NumTelUff  = "Referente4_NumTelUff";
		public const string TableField_Referente4_NumTelCell = "Referente4_NumTelCell";
		public const string TableField_Referente4_NumTelFax  = "Referente4_NumTelFax";
		public const string TableField_Referente4_IndEMail   = "Referente4_IndEMail";

		public const string TableField_Referente5_Nominativo = "Referente5_Nominativo";
		public const string TableField_Referente5_Titolo     = "Referente5_Titolo";
		public const string TableField_Referente5_NumTelUff  = "Referente5_NumTelUff";
		public const string TableField_Referente5_NumTelCell = "Referente5_NumTelCell";
		public const string TableField_Referente5_NumTelFax  = "Referente5_NumTelFax";
		public const string TableField_Referente5_IndEMail   = "Referente5_IndEMail";

		public const string TableField_Nota		             = "Nota";

		/// <summary>
		/// There is one set of CC_ columns, which gives one bank account per row.
		/// </summary>
		public const string TableField_CC_Banca              = "CC_Banca";
		public const string TableField_CC_Filiale            = "CC_Filiale";
		public const string TableField_CC_FilialeIndirizzo   = "CC_FilialeIndirizzo";
		public const string TableField_CC_IBAN               = "CC_IBAN";
		/// <summary>
		/// FLCeDi is the only FL column in this class that has a caption.
		/// </summary>
		public const string TableField_FLCeDi                = "FLCeDi";
		public const string TableField_FLDocAcqNumAuto       = "FLDocAcqNumAuto";
		public const string TableField_FLDocAcqDataMovMerceNow = "FLDocAcqDataMovMerceNow";
		public const string TableField_FLEstero				= "FLEstero";
		public const string TableField_FLTabacchi			= "FLTabacchi";
		public const string TableField_TimeStampCol			= "TimeStampCol";
		public const string TableField_FLScadenzePagamentoAperte = "FLScadenzePagamentoAperte";


		public const string CaptionField_Codice 			= "Codice";
		public const string CaptionField_Descrizione		= "Descrizione";
		public const string CaptionField_RagioneSociale     = "Ragione Sociale";
		/// <summary>
		/// This caption contains an accented character, so the file must be kept in an encoding
		/// that preserves it.
		/// </summary>
		public const string CaptionField_CodPriorita        = "Priorità";
		public const string CaptionField_PartitaIVA         = "Partita I.V.A.";
		public const string CaptionField_CodiceFiscale      = "Codice Fiscale";
		/// <summary>
		/// The caption Agg.to Anag. differs in text from its column name DataImportAnag.
		/// </summary>
		public const string CaptionField_DataImportAnag     = "Agg.to Anag.";
		/// <summary>
		/// These captions carry no group number, so the same text heads the Nominativo column of
		/// every group. A grid that shows two groups at once would therefore show duplicate
		/// headers.
		/// </summary>
		public const string CaptionField_Referente_Nominativo = "Nominativo";
		public const string CaptionField_Referente_Titolo	= "Titolo";
		public const string CaptionField_Referente_NumTelUff= "Num. Tel. Uff.";
		public const string CaptionField_Referente_NumTelCell = "Num. Tel. Cell.";
		public const string CaptionField_Referente_NumTelFax = "Num. Tel. Fax";
		public const string CaptionField_Referente_IndEMail = "Ind. E-Mail";
		public const string CaptionField_Nota				= "Nota";
		public const string CaptionField_FLCeDi				= "Ce.Di.";
	}
}
