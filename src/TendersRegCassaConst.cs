/*
 * Names the register tender table, with key, store link IDPV, code and description. It has no
 * view, caption or timestamp constants.
 */
namespace Sydadex.Base
{
    public class TendersRegCassaConst
    {
        // Tabella
        public const string TableName = "RegistratoreCassa_Tender";
        // Campi
        public const string TableField_ID = "IDTenderRegCassa";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
    }
}
