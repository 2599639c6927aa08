/*
 * Names the class table and view. Each class row links to its category through IDCategoria and to
 * a department through IDRepartoCassa, the same string as RepartiCassaConst.TableField_ID. The
 * view adds CodCategoria, which a query on TableName cannot return.
 */
namespace Sydadex.Base
{
    public class ClassiConst
    {
        // Tabella
        public const string TableName = "Classe";
        //vista
        public const string ViewName = "viewClasse";
        // Campi
        public const string TableField_ID = "IDClasse";
        public const string TableField_IDCategoria = "IDCategoria";
        public const string TableField_IDRepartoCassa = "IDRepartoCassa";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        // Campi aggiunti dalla vista
        public const string TableField_CodCategoria = "CodCategoria"; // campo aggiunto dalla vista
        //caption Colonne
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_Nota = "Nota";
    }
}
