/*
 * Names the table and view of per-VAT-rate amounts that belong to a cash-takings check.
 * IDInfoCtrlIncasso is the same string as InfoCtrlIncassiConst.TableField_ID, which is what links
 * each row to its check.
 */
namespace Sydadex.Base
{
    public class InfoCtrlIncassi_AliquoteIVAConst
    {
        // Tabella
        public const string TableName = "InfoCtrlIncasso_AliquotaIVA";
        //vista
        public const string ViewName = "viewInfoCtrlIncasso_AliquotaIVA";
        // Campi
        public const string TableField_IDInfoCtrlIncasso = "IDInfoCtrlIncasso";
        public const string TableField_Aliquota = "Aliquota";
        public const string TableField_Data = "Data";
        public const string TableField_Importo = "Importo";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";

    }
}
