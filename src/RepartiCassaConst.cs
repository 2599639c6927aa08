/*
 * Names the till department table and its view. Columns cover code, description, VAT rate, margin
 * percentage, default and tobacco flags, a link to a scale counter and a register code. The view
 * adds the scale counter description, and captions label five columns.
 */
namespace Sydadex.Base
{
    public class RepartiCassaConst
    {
        // Tabella
        public const string TableName = "RepartiCassa";
        //vista
        public const string ViewName = "viewRepartiCassa";
        // Campi
        public const string TableField_ID = "IDRepartoCassa";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        /// <summary>
        /// AliquotaIVA here is a column of this table, not the IDAliquotaIVA key of
        /// AliquoteIVAConst, so no shared name links the two tables.
        /// </summary>
        public const string TableField_AliquotaIVA = "AliquotaIVA";
        public const string TableField_PercMargine = "PercMargine";
        public const string TableField_FLDefault = "FLDefault";
        public const string TableField_FLTabacchi = "FLTabacchi";
        /// <summary>
        /// IDBancoBilancia equals BanchiBilanciaConst.TableField_ID, and the counter's description
        /// reaches grids through DescrBancoBilancia in ViewName.
        /// </summary>
        public const string TableField_IDBancoBilancia = "IDBancoBilancia";
        public const string TableField_CodiceCassa = "CodiceCassa";
        public const string TableField_TimeStampCol = "TimeStampCol";
        // campi aggiunti dalla vista
        public const string TableField_DescrBancoBilancia = "DescrBancoBilancia"; // campo aggiunto dalla vista
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_AliquotaIVA = "Aliquota I.V.A.";
        public const string CaptionField_PercMargine = "% Margine";
        public const string CaptionField_DescrBancoBilancia = "Banco Bilancia";

    }
}
