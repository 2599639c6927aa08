/*
 * Names the head-office statistics department table and view, with key, code, description and
 * timestamp. RepartiStatPVConst refers to one of its rows by the same IDRepStatSede string.
 */
namespace Sydadex.Base
{
    public class RepartiStatSedeConst
    {
        // Tabella
        public const string TableName = "RepartoStatSede";
        //vista
        public const string ViewName = "viewRepartoStatSede";
        // Campi
        public const string TableField_ID = "IDRepStatSede";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";

    }
}
