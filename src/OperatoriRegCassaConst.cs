/*
 * Names the register operator table, its view and its captions. Operators link to a store by IDPV
 * and have no IDRegCassa column, so they are not tied to one register. Each row carries an enabled
 * flag, a password column, permission and report codes, and amount limits.
 */
namespace Sydadex.Base
{
    public class OperatoriRegCassaConst
    {
        // Tabella
        public const string TableName = "RegistratoreCassa_Operatore";
        // solo in lettura vista
        public const string ViewName = "viewRegistratoreCassa_Operatore";
        // Campi
        public const string TableField_ID = "IDOperatoreRegCassa";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_FLAbilitato = "FLAbilitato";
        public const string TableField_Password = "Password";
        public const string TableField_CodAbilitazioni = "CodAbilitazioni";
        public const string TableField_CodRapporti = "CodRapporti";
        /// <summary>
        /// The six limit columns come as Max/Min pairs for Prelievo, Versamento and Reso; nothing
        /// in this class ties a pair together or checks Min against Max.
        /// </summary>
        public const string TableField_PrelievoMax = "PrelievoMax";
        public const string TableField_PrelievoMin = "PrelievoMin";
        public const string TableField_VersamentoMax = "VersamentoMax";
        public const string TableField_VersamentoMin = "VersamentoMin";
        public const string TableField_ResoMax = "ResoMax";
        public const string TableField_ResoMin = "ResoMin";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //campi aggiunti dalla vista
        public const string TableField_DescrPV = "DescrPV"; // campo aggiunto della vista
        //caption delle colonne
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_FLAbilitato = "Abilitato";
        public const string CaptionField_DescrPV = "Punto Vendita";
    }
}
