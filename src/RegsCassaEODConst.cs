/*
 * Names the end-of-day closure table for cash registers and its view. Each row links to a register
 * by IDRegCassa and records closure number, date, takings, running total, void, return and
 * discount values, aborted transaction count and value, and a transmission status and ID. The view
 * adds store and register codes, a status description, a receipt count and loyalty point totals.
 * Captions label the stored fields and the view's register code and status text.
 */
namespace Sydadex.Base
{
    public class RegsCassaEODConst
    {
        // Tabella
        public const string TableName = "RegistratoreCassa_EOD";
        //vista
        public const string ViewName = "viewRegistratoreCassa_EOD";
        // Campi
        public const string TableField_ID = "IDRegCassaEOD";
        public const string TableField_IDRegCassa = "IDRegCassa";
        public const string TableField_NumChiusura = "NumChiusura";
        public const string TableField_Data = "Data";
        public const string TableField_Corrispettivo = "Corrispettivo";
        public const string TableField_Progressivo = "Progressivo";
        public const string TableField_ValAnnulli = "ValAnnulli";
        public const string TableField_ValResi = "ValResi";
        public const string TableField_ValSconti = "ValSconti";
        public const string TableField_NumTransAbortite = "NumTransAbortite";
        public const string TableField_ValTransAbortite = "ValTransAbortite";
        /// <summary>
        /// CodStatoTrasm is a code, and its readable text is DescrStatoTrasm from the view, which
        /// is the column CaptionField_DescrStatoTrasm labels.
        /// </summary>
        public const string TableField_CodStatoTrasm = "CodStatoTrasm";
        public const string TableField_IDTrasm = "IDTrasm";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //campi aggiunti dalla vista
        public const string TableField_IDPV = "IDPV"; // campo aggiunti nella vista
        public const string TableField_FLEsportato = "FLEsportato";
        public const string TableField_CodPV = "CodPV"; // campi aggiunti nella vista
        public const string TableField_CodRegCassa = "CodRegCassa"; // campo aggiunti nella vista
        public const string TableField_DescrStatoTrasm = "DescrStatoTrasm"; // campi aggiunti nella vista
        public const string TableField_NumScontrini = "NumScontrini";
        /// <summary>
        /// The constant names drop the Fid that their column strings contain, so a text search for
        /// PuntiFidErogati will not find TableField_PuntiErogati.
        /// </summary>
        public const string TableField_PuntiErogati = "PuntiFidErogati";
        public const string TableField_PuntiSpesi = "PuntiFidSpesi";
        //caption dei campi
        public const string CaptionField_CodRegCassa = "Cassa";
        public const string CaptionField_NumChiusura = "Num. Chiusura";
        public const string CaptionField_Data = "Data";
        public const string CaptionField_Corrispettivo = "Corrispettivo";
        public const string CaptionField_Progressivo = "Progressivo";
        public const string CaptionField_ValAnnulli = "Val. Annulli";
        public const string CaptionField_ValResi = "Val. Resi";
        public const string CaptionField_ValSconti = "Val. Sconti";
        public const string CaptionField_NumTransAbortite = "Num. Transazioni Abortite";
        public const string CaptionField_ValTransAbortite = "Val. Transazioni Abortite";
        public const string CaptionField_DescrStatoTrasm = "Stato Trasmissione";
        public const string CaptionField_IDTrasm = "ID Trasmissione";

    }
}
