/*
 * Names the table that maps the columns of an Excel import setup. Each row links to its setup by
 * IDImpExcelTestata and stores a column code, a name, a number and an info code, and captions
 * exist for three of these.
 */
namespace Sydadex.Base
{
    public class ImpExcelMapColonneConst
    {
        // Tabella
        public const string TableName = "ImpExcelMapColonna";
        // Campi
        public const string TableField_IDImpExcelTestata = "IDImpExcelTestata";
        public const string TableField_CodColonna = "CodColonna";
        public const string TableField_NomeColonna = "NomeColonna";
        public const string TableField_NumColonna = "NumColonna";
        public const string TableField_CodInfoAnagExcel = "CodInfoAnagExcel";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //caption dei campi
        public const string CaptionField_CodColonna = "Cod. Colonna";
        public const string CaptionField_NomeColonna = "Nome Colonna";
        public const string CaptionField_CodInfoAnagExcel = "Info. Anagrafica";

    }
}
