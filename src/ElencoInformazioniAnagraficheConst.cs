/*
 * Names the table that lists master-data info items, with code, description, extra info, grid
 * index and grid width, plus five captions. Its column names Codice, Descrizione, InfoAggiuntive,
 * GridIndex and GridColWidth are the same strings as in ImpExcelAnagInfoConst.
 */
namespace Sydadex.Base
{
    public class ElencoInformazioniAnagraficheConst
    {
        // tabella
        public const string TableName = "ElencoInfoAnagrafiche";
        // Campi
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_InfoAggiuntive = "InfoAggiuntive";
        public const string TableField_GridIndex = "GridIndex";
        public const string TableField_GridColWidth = "GridColWidth";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string CaptionField_Codice = "Cod.";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_GridIndex = "Indice";
        public const string CaptionField_GridColWidth = "Larghezza Col.";
        public const string CaptionField_InfoAggiuntive = "Info. Aggiuntive";
    }
}
