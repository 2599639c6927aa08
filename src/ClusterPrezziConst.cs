/*
 * Names the price cluster table, with key, code, description and default flag. PuntiVenditaConst
 * and RegsCassaConst use the same IDClusterPrezzi string to refer to a cluster.
 */
namespace Sydadex.Base
{
    public class ClusterPrezziConst
    {
        //Tabella
        public const string TableName = "ClusterPrezzi";
        // Campi
        public const string TableField_ID = "IDClusterPrezzi";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_FLDefault = "FLDefault";
        public const string TableField_TimeStampCol = "TimeStampCol";

    }
}
