/*
 * Names the table and view that hold, for one cash-takings check, the amount taken on each
 * cashless circuit. The view also adds a description column for the circuit.
 */
namespace Sydadex.Base
{
    public class InfoCtrlIncassi_CircuitiCashlessConst
    {
        // Tabella
        public const string TableName = "InfoCtrlIncasso_CricuitoCashless";
        //vista
        public const string ViewName = "viewInfoCtrlIncasso_CricuitoCashless";
        // Campi
        public const string TableField_IDInfoCtrlIncasso = "IDInfoCtrlIncasso";
        /// <summary>
        /// This string is not the same text as CircuitiCashlessConst.TableField_ID, so a join to
        /// the circuit table must name each side with its own constant.
        /// </summary>
        public const string TableField_IDCircuitoCassless = "IDCircuitoCassless";
        public const string TableField_Importo = "Importo";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //campi aggiuntidalla vista
        public const string TableField_DescrCircuitoCashless = "DescrCircuitoCashless";

    }
}
