/*
 * Names the per-store daily calendar table. Each row has a store link IDPV and a date Data, with a
 * closing-day flag, three flags about DC data, a status code, and separate year and day columns.
 */
namespace Sydadex.Base
{
    public class PuntoVenditaCalendarioConst
    {
        // Tabella
        public const string TableName = "PuntoVendita_Calendario";
        // Campi
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Data = "Data";
        public const string TableField_FLGiornoChiusura = "FLGiornoChiusura";
        public const string TableField_FLDCPresente = "FLDCPresente";
        public const string TableField_FLDCInfoIVAPresenti = "FLDCInfoIVAPresenti";
        public const string TableField_FLDCImportato = "FLDCImportato";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_Anno = "Anno";
        public const string TableField_Giorno = "Giorno";

    }
}
