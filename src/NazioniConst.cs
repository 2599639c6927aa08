namespace Sydadex.Base
{
    /// <summary>
    /// Constants for Nazioni.
    /// </summary>
    public class NazioniConst
    {
        /// <summary>
        /// Nome della tabella.
        /// </summary>
        public const string TableName = "Nazione";

        /// <summary>
        /// Name of table's field corresponding to ID column.
        /// </summary>
        public const string TableField_ID = "IDNazione";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna DESCRIZIONE.
        /// </summary>
        public const string TableField_Descrizione = "Descrizione";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna CODICESIGLA.
        /// </summary>
        public const string TableField_SiglaEstesa = "SiglaEstesa";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna CODICESIGLAABBREV.
        /// </summary>
        public const string TableField_Sigla = "Sigla";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna PREDEFINITO.
        /// </summary>
        public const string TableField_Predefinito = "Predefinito";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna TIMESTAMP.
        /// </summary>
        public const string TableField_TimeStampCol = "TimeStampCol";
    }
}
