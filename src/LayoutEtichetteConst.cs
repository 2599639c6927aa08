/*
 * Collects the table name, view name, column names and display captions for label layouts as
 * compile-time string constants.
 */
namespace Sydadex.Base
{
    public class LayoutEtichetteConst
    {
        public const string TableName = "Etichetta_Layout";
        public const string ViewName = "viewEtichetta_Layout";

        public const string TableField_ID = "IDLayoutEtichetta";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_FileLayout = "FileLayout";
        public const string TableField_FLDefault = "FLDefault";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_DescrTipo = "DescrTipo";

        /// <summary>
        /// Each caption belongs to the field constant with the same suffix, and only four fields
        /// have one. Codice and Descrizione use their column name as their caption.
        /// </summary>
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_DescrTipo = "Tipo";
        public const string CaptionField_FLDefault = "Default";
    }
}
