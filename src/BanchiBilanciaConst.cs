/*
 * Names the scale counter table: key, number, description, an EAN prefix for single tickets, note
 * and timestamp, with captions for number, description and prefix. The key string IDBancoBilancia
 * is the one RepartiCassaConst uses to attach a department to a counter.
 */
using System;

namespace Sydadex.Base
{
    public class BanchiBilanciaConst
    {
        // Tabella
        public const string TableName = "BancoBilancia";
        // Campi
        public const string TableField_ID = "IDBancoBilancia";
        public const string TableField_Numero = "Numero";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_PrefissoEANSingleTicket = "PrefissoEANSingleTicket";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        //caption Colonne
        public const string CaptionField_Numero = "Num.";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_PrefissoEANSingleTicket = "Prefisso EAN Single Ticket";
    }
}
