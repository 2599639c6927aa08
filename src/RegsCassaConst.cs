/*
 * Names the cash register table and view. Columns cover a store link, code, description, printer
 * model and submodel codes, a block of FP serial connection settings and a block of TPTouch remote
 * command and data folder settings. The view adds price cluster, store and printer model columns,
 * and there are four captions.
 */
namespace Sydadex.Base
{
    public class RegsCassaConst
    {
        // Tabella
        public const string TableName = "RegistratoreCassa";
        //vista
        public const string ViewName = "viewRegistratoreCassa";
        // Campi
        public const string TableField_ID = "IDRegCassa";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_CodModelloPrinter = "CodModelloPrinter";
        public const string TableField_CodSottoModelloPrinter = "CodSottoModelloPrinter";

        /// <summary>
        /// The FP_ names cover a serial link: device name, COM port, baud rate, data bits, parity
        /// and stop bits, then FP_NumTransOnStart. Only names are fixed here, not the values
        /// allowed in them.
        /// </summary>
        public const string TableField_FP_DeviceName = "FP_DeviceName";
        public const string TableField_FP_ComPort = "FP_ComPort";
        public const string TableField_FP_BaudRate = "FP_BaudRate";
        public const string TableField_FP_DataBits = "FP_DataBits";
        public const string TableField_FP_Parity = "FP_Parity";
        public const string TableField_FP_StopBits = "FP_StopBits";
        public const string TableField_FP_NumTransOnStart = "FP_NumTransOnStart";

        /// <summary>
        /// The TPTouch_ names hold a remote command address and port and a data folder path, and
        /// form a set separate from the FP_ serial fields.
        /// </summary>
        public const string TableField_TPTouch_RemoteCmdAddress = "TPTouch_RemoteCmdAddress";
        public const string TableField_TPTouch_RemoteCmdPort = "TPTouch_RemoteCmdPort";
        public const string TableField_TPTouch_PathCartellaDati = "TPTouch_PathCartellaDati";

        public const string TableField_TimeStampCol = "TimeStampCol";
        //campi aggiunti dalla vista
        public const string TableField_IDClusterPrezzi = "IDClusterPrezzi"; // campi aggiunti nella vista
        public const string TableField_DescrPV = "DescrPV"; // campi aggiunti nella vista
        public const string TableField_DescrModelloPrinter = "DescrModelloPrinter"; // campi aggiunti nella vista
        //caption dei campi
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_DescrPuntoVendita = "Punto Vendita";
        public const string CaptionField_DescrModelloPrinter = "Modello Printer";
    }
}
