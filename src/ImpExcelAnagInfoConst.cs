/*
 * Names the table that describes the data fields an Excel import can carry. It also gives fixed
 * code strings for two groups of fields, one prefixed ArtForn and one prefixed DocMag. Per code,
 * the table's columns hold a type code, a description, extra info, a grid index and width, and
 * flags for required, numeric and positive-numeric values, plus an enumeration column. The code
 * constants are plain strings, so they match stored Codice values only by exact text, including
 * their leading zeros.
 */
namespace Sydadex.Base
{
    public class ImpExcelAnagInfoConst
    {
        // Tabella
        public const string TableName = "ImpExcelAnagInfo";

        // Campi
        public const string TableField_Codice = "Codice";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_InfoAggiuntive = "InfoAggiuntive";
        public const string TableField_GridIndex = "GridIndex";
        public const string TableField_GridColWidth = "GridColWidth";
        public const string TableField_FLObbligatoria = "FLObbligatoria";
        public const string TableField_FLNumerico = "FLNumerico";
        public const string TableField_FLNumericoPositivo = "FLNumericoPositivo";
        public const string TableField_Enumerato = "Enumerato";


        // Articoli Fornitori
        public const string ArtForn_CodForn = "001";
        public const string ArtForn_CodArtForn = "002";
        public const string ArtForn_DescrArtForn = "003";
        public const string ArtForn_DescrArtFornAgg = "004";
        public const string ArtForn_DataListino = "005";
        public const string ArtForn_CodVendita = "006";
        public const string ArtForn_TipoVendArt = "007";
        public const string ArtForn_AliquotaIVA = "008";
        public const string ArtForn_UnitaMisuraConf = "009";
        public const string ArtForn_PezziCartone = "010";
        public const string ArtForn_CodRepCassa = "011";
        public const string ArtForn_CodCategoria = "012";
        public const string ArtForn_CodClasse = "013";
        public const string ArtForn_PrezzoListino = "014";
        /// <summary>
        /// The six percentage discount codes run from "015" to "020". They are followed by
        /// ArtForn_ScontoVal at "021" and ArtForn_ScontoMerce at "022".
        /// </summary>
        public const string ArtForn_ScontoPerc1 = "015";
        public const string ArtForn_ScontoPerc2 = "016";
        public const string ArtForn_ScontoPerc3 = "017";
        public const string ArtForn_ScontoPerc4 = "018";
        public const string ArtForn_ScontoPerc5 = "019";
        public const string ArtForn_ScontoPerc6 = "020";
        public const string ArtForn_ScontoVal = "021";
        public const string ArtForn_ScontoMerce = "022";
        public const string ArtForn_CostoAggVal = "023";
        public const string ArtForn_CostoAggPerc = "024";
        public const string ArtForn_NumeroRiga = "025";
        public const string ArtForn_UnitaMisuraAcq = "026";
        public const string ArtForn_PrezzoVendCons = "027";
        public const string ArtForn_QtaConf = "028";
        /// <summary>
        /// The five selling price codes take the last places, "029" to "033", so any new ArtForn
        /// code would start at "034".
        /// </summary>
        public const string ArtForn_PrezzoVend = "029";
        public const string ArtForn_PrezzoVend2 = "030";
        public const string ArtForn_PrezzoVend3 = "031";
        public const string ArtForn_PrezzoVend4 = "032";
        public const string ArtForn_PrezzoVend5 = "033";

        // DocMag

        public const string DocMag_CodArtForn = "001";
        public const string DocMag_CodiceVendita = "002";
        public const string DocMag_QtaConf = "003";
        public const string DocMag_UnitaMisuraConf = "004";
        public const string DocMag_Descrizione = "005";
        public const string DocMag_UnitaMisuraAcq = "006";
        public const string DocMag_PezziCartone = "007";
        public const string DocMag_AliquotaIVA = "008";
        public const string DocMag_CostoNetto = "009";
        public const string DocMag_CostoAggVal = "010";
        public const string DocMag_CostoAggPerc = "011";
        public const string DocMag_ScontoVal = "012";
        public const string DocMag_ScontoMerce = "013";
        /// <summary>
        /// DocMag has five percentage discounts, "014" to "018", against six in ArtForn.
        /// </summary>
        public const string DocMag_ScontoPerc1 = "014";
        public const string DocMag_ScontoPerc2 = "015";
        public const string DocMag_ScontoPerc3 = "016";
        public const string DocMag_ScontoPerc4 = "017";
        public const string DocMag_ScontoPerc5 = "018";
        public const string DocMag_CostoLordo = "019";
        public const string DocMag_Quantita = "020";
        public const string DocMag_PrezzoVendCons = "021";
        public const string DocMag_CodRepCassa = "022";
    }
}
