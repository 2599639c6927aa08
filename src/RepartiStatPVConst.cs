/*
 * Names the per-store statistics department table. Its rows carry a store link IDPV and a link
 * IDRepStatSede to a head-office statistics department, along with their own code and description.
 */
namespace Sydadex.Base
{
    public class RepartiStatPVConst
    {
        // Tabella
        public const string TableName = "RepartoStatPV";
        // Campi
        public const string TableField_ID = "IDRepStatPV";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDRepStatSede = "IDRepStatSede";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";

    }
}
