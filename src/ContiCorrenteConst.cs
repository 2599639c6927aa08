/*
 * Names the bank account table and four of its grid captions. The IBAN and the separate ABI, CAB
 * and Conto columns are distinct names here, and nothing in this class links their values.
 */
namespace Sydadex.Base
{
    public class ContiCorrenteConst
    {
        // Tabella
        public const string TableName = "ContoCorrente";
        // Campi
        public const string TableField_ID = "IDContoCorrente";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_IBAN = "IBAN";
        public const string TableField_Nota = "Nota";
        /// <summary>
        /// The members from ABI to TimeStampCol use the prefix Tablefield_ with a lowercase f. C#
        /// names are case-sensitive, so references must spell them exactly that way.
        /// </summary>
        public const string Tablefield_ABI = "ABI";
        public const string Tablefield_CAB = "CAB";
        public const string Tablefield_Conto = "Conto";
        public const string Tablefield_TimeStampCol = "TimeStampCol";
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_IBAN = "IBAN";
        public const string CaptionField_Nota = "Nota";

    }
}
