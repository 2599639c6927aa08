/*
 * Names the cashless circuit table, with only its key, code and description columns.
 */
namespace Sydadex.Base
{
    public class CircuitiCashlessConst
    {
        // Tabella
        public const string TableName = "CircuitoCashless";
        // Campi
        public const string TableField_ID = "IDCircuitoCashless";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
    }
}
