/*
 * Names the subclass table and view. A subclass row holds only an IDClasse link and no category
 * column, yet the view returns both CodClasse and CodCategoria, so those two exist only through
 * ViewName. Captions exist for code, description and note.
 */
namespace Sydadex.Base
{
    public class SottoClassiConst
    {
        // Tabella
        public const string TableName = "SottoClasse";
        //vista
        public const string ViewName = "viewSottoClasse";
        // Campi
        public const string TableField_ID = "IDSottoClasse";
        public const string TableField_IDClasse = "IDClasse";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //campi aggiunti nella vista
        public const string TableField_CodCategoria = "CodCategoria"; // campi aggiunti nella vista
        public const string TableField_CodClasse = "CodClasse"; // campi aggiunti nella vista
        //caption Colonne
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_Nota = "Nota";
    }
}
