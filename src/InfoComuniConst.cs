namespace Sydadex.Base
{
    /// <summary>
    /// Constants for InfoComuni.
    /// </summary>
    public class InfoComuniConst
    {
        /// <summary>
        /// Nome della tabella.
        /// </summary>
        public const string TableName = "InfoComuni";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna CODLINGUA.
        /// </summary>
        public const string TableField_CodLingiua = "CodLingua";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna CODTIPO.
        /// </summary>
        public const string TableField_CodTipo = "CodTipo";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna CODICE.
        /// </summary>
        public const string TableField_Codice = "Codice";

        /// <summary>
        /// Nome del campo della tabella corrispondente alla colonna DESCRIZIONE.
        /// </summary>
        public const string TableField_Descrizione = "Descrizione";
    }
}
