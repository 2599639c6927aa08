/*
 * Names the VAT rate table: its key, code, description and rate, two FatturaPA columns, a note, a
 * default flag, a register flag with a register code, and a timestamp column. The key string
 * IDAliquotaIVA is the same one used by ImpExcelTestateConst.
 */
namespace Sydadex.Base
{
    public class AliquoteIVAConst
    {
        // Tabella
        public const string TableName = "AliquotaIVA";
        // Campi
        public const string TableField_ID = "IDAliquotaIVA";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_Aliquota = "Aliquota";
        public const string TableField_FatturaPA_CodNatura = "FatturaPA_CodNatura";
        public const string TableField_FatturaPA_RifNormativo = "FatturaPA_RifNormativo";
        public const string TableField_Nota = "Nota";
        public const string TableField_FLDefault = "FLDefault";
        public const string TableField_FLCassa = "FLCassa";
        public const string TableField_CodCassa = "CodCassa";
        public const string TableField_TimeStampCol = "TimeStampCol";
    }

}
