/*
 * Names the product category table and view, with code, description, tobacco flag and note.
 * ClassiConst and ImpExcelTestateConst use the same IDCategoria string to point at a category, and
 * the class and subclass views expose its code as CodCategoria.
 */
namespace Sydadex.Base
{
    public class CategorieConst
    {
        // Tabella
        public const string TableName = "Categoria";
        //vista
        public const string ViewName = "viewCategoria";
        // Campi
        public const string TableField_ID = "IDCategoria";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_FLTabacchi = "FLTabacchi";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //caption Colonne
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_Nota = "Nota";
    }
}
