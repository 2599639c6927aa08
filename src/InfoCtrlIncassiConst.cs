/*
 * Gives the names that code uses to reach cash-takings check records: the base table, the view
 * over it, its columns, the extra columns that only the view returns, and the grid captions. Every
 * member is a const string, so C# copies its value into each assembly that uses it when that
 * assembly is compiled. After a name here changes, every project that references it must be
 * rebuilt, or it keeps the old text. Each string must match the database object exactly, because
 * this class only holds text and checks nothing.
 */
namespace Sydadex.Base
{
    public class InfoCtrlIncassiConst
    {
        // Tabella
        public const string TableName = "InfoCtrlIncasso";
        //vista
        public const string ViewName = "viewInfoCtrlIncasso";
        // Campi
        public const string TableField_ID = "IDInfoCtrlIncasso";
        /// <summary>
        /// IDPV and IDRegCassa are the same strings as PuntiVenditaConst.TableField_ID and
        /// RegsCassaConst.TableField_ID, so a join to a store or a register can use one name on
        /// both sides.
        /// </summary>
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDRegCassa = "IDRegCassa";
        public const string TableField_Data = "Data";
        public const string TableField_Corrispettivo = "Corrispettivo";
        public const string TableField_SaldoCassaIniziale = "SaldoCassaIniziale";
        public const string TableField_VersamentiBanca = "VersamentiBanca";
        public const string TableField_UsciteCassa = "UsciteCassa";
        public const string TableField_FLInfoVerificate = "FLInfoVerificate";
        public const string TableField_LogModifiche = "LogModifiche";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //campi aggiunti dalla vista
        public const string TableField_CodPV = "CodPV"; // campo aggiunti nella vista
        public const string TableField_DescrPV = "DescrPV"; // campo aggiunti nella vista
        public const string TableField_CodRegCassa = "CodRegCassa"; // campo aggiunti nella vista
        public const string TableField_DescrRegCassa = "DescrRegCassa"; // campo aggiunti nella vista
        /// <summary>
        /// SaldoCassa comes only from the view, while SaldoCassaIniziale is stored, so a grid that
        /// shows both has to read from ViewName.
        /// </summary>
        public const string TableField_SaldoCassa = "SaldoCassa"; // campo aggiunti nella vista
        public const string TableField_TotaleCricuitiCashless = "TotaleCricuitiCashless"; // campo aggiunti nella vista
        public const string TableField_NumFattMin = "NumFattMin"; // campo aggiunti nella vista
        public const string TableField_NumFattMax = "NumFattMax"; // campo aggiunti nella vista
        //caption dei campi
        public const string CaptionField_Data = "Data";
        public const string CaptionField_CodRegCassa = "Cassa";
        public const string CaptionField_Corrispettivo = "Corrispettivo";
        public const string CaptionField_SaldoCassaIniziale = "Saldo Cassa Iniziale";
        public const string CaptionField_VersamentiBanca = "Versamenti Banca";
        public const string CaptionField_UsciteCassa = "Uscite Cassa";
        public const string CaptionField_FLInfoVerificate = "Ver.";
        public const string CaptionField_SaldoCassa = "Saldo Cassa";

    }
}
