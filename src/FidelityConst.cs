/*
 * Names the tables, views, columns and captions for loyalty data: collections, card categories and
 * circuits, cards, card movements, customers, customer consents, accumulators and their balances.
 * The classes are tied together only through column names that repeat as string values. For
 * example, a card's IDClienteFid has the same value as the customer's TableField_ID, and a
 * movement's IDTessFid has the same value as the card's. Joins written against these constants
 * depend on those values staying equal across classes, so renaming an ID column means changing
 * every class that repeats it.
 */
namespace Sydadex.Base
{
    /// <summary>
    /// The TableField_ID value, IDRaccoltaFid, reappears as TableField_IDRaccoltaFid in
    /// AccumulatoriFidConst, TessFidMovsConst and AccumulatoreFidSaldiConst.
    /// </summary>
    public class RaccolteFidConst
    {
        public const string TableName = "RaccoltaFidelity";
        public const string ViewName = "viewRaccoltaFidelity";
        public const string TableField_ID = "IDRaccoltaFid";
        /// <summary>
        /// The value Codice is shared with several other classes in this file, so a column constant
        /// alone does not identify its table; it has to be paired with that class's TableName or
        /// ViewName.
        /// </summary>
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_DataInizio = "DataInizio";
        public const string TableField_DataFine = "DataFine";
        public const string TableField_DataFineRitiroPremi = "DataFineRitiroPremi";
        public const string TableField_Nota = "Nota";
        public const string TableField_PrioritaCasse = "PrioritaCasse";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_FullDescr = "FullDescr";

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        /// <summary>
        /// Captions here are shortened (DataInizio shows as Inizio, DataFine as Fine), so a caption
        /// cannot be derived from its column name and has to be taken from its constant.
        /// </summary>
        public const string CaptionField_DataInizio = "Inizio";
        public const string CaptionField_DataFine = "Fine";
        public const string CaptionField_DataFineRitiroPremi = "Termine Ritiro Premi";
        public const string CaptionField_Nota = "Nota";       
    }

    /// <summary>
    /// Declares a table name but no ViewName. Its ID value equals
    /// TessereFidConst.TableField_IDCategoriaTessFid.
    /// </summary>
    public class CategorieTessFidConst
    {
        public const string TableName = "CategoriaTessereFidelity";
        public const string TableField_ID = "IDCategoriaTessFid";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
    }

    /// <summary>
    /// The ID value, IDTessFid, is repeated by TessFidMovsConst and AccumulatoreFidSaldiConst as
    /// TableField_IDTessFid.
    /// </summary>
    public class TessereFidConst
    {
        public const string TableName = "TesseraFidelity";
        public const string ViewName = "viewTesseraFidelity";
        public const string TableField_ID = "IDTessFid";
        public const string TableField_Codice = "Codice";
        public const string TableField_IDCategoriaTessFid = "IDCategoriaTessFid";
        public const string TableField_IDCircuitoTessFid = "IDCircuitoTessFid";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_IDClienteFid = "IDClienteFid";
        /// <summary>
        /// IDClienteFidEncoded is a separate column from IDClienteFid, and the same name is
        /// declared again in AccumulatoreFidSaldiConst.
        /// </summary>
        public const string TableField_IDClienteFidEncoded = "IDClienteFidEncoded";
        public const string TableField_IDPV = "IDPV";
        /// <summary>
        /// IDTessFidMadre is a different column from TableField_ID. Of this pair, only its code
        /// counterpart, CodTessFidMadre, has a caption.
        /// </summary>
        public const string TableField_IDTessFidMadre = "IDTessFidMadre";
        public const string TableField_DataEmissione = "DataEmissione";
        public const string TableField_DataPrimaSpesa = "DataPrimaSpesa";
        public const string TableField_DataUltimaSpesa = "DataUltimaSpesa";
        public const string TableField_DataCreazione = "DataCreazione";
        public const string TableField_DataScadenza = "DataScadenza";
        public const string TableField_FLModificato = "FLModificato";
        public const string TableField_DataInserimento = "DataInserimento";
        public const string TableField_DataModifica= "DataModifica";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodCatTessFid = "CodCatTessFid";
        public const string TableField_DescrCatTessFid = "DescrCatTessFid";
        public const string TableField_CodCircuitoTessFid = "CodCircuitoTessFid";
        public const string TableField_DescrCircuitoTessFid = "DescrCircuitoTessFid";
        public const string TableField_DescrStatoTessFid = "DescrStatoTessFid";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";
        public const string TableField_FullDescrPV = "FullDescrPV";
        public const string TableField_CodiceClienteFid = "CodiceClienteFid";
        public const string TableField_Nome = "Nome";
        public const string TableField_Cognome = "Cognome";
        public const string TableField_DataNascita = "DataNascita";
        public const string TableField_CodTessFidMadre = "CodTessFidMadre";

        /// <summary>
        /// Captions cover Codice, five of the seven date columns and most code and description
        /// columns. None of the ID, flag or timestamp columns has one.
        /// </summary>
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_DataCreazione = "Data Creazione";
        public const string CaptionField_DataPrimaSpesa = "Data Prima Spesa";
        public const string CaptionField_DataUltimaSpesa = "Data Ultima Spesa";
        public const string CaptionField_DataEmissione = "Data Emissione";
        public const string CaptionField_DataScadenza = "Data Scadenza";
        public const string CaptionField_CodCatTessFid = "Codice Categoria";
        public const string CaptionField_DescrCatTessFid = "Categoria";
        public const string CaptionField_CodCircuitoTessFid = "Codice Circuito";
        public const string CaptionField_DescrCircuitoTessFid = "Circuito";
        /// <summary>
        /// This caption labels the column declared above as DescrStatoTessFid, so its key does not
        /// share that column constant's suffix.
        /// </summary>
        public const string CaptionField_DescrStato = "Stato";
        public const string CaptionField_CodPV = "Codice Punto Vendita";
        public const string CaptionField_DescrPV = "Punto Vendita";
        public const string CaptionField_Nome = "Nome";
        public const string CaptionField_Cognome = "Cognome";
        public const string CaptionField_DataNascita = "Data Nascita";
        public const string CaptionField_CodTessFidMadre = "Tessera Madre";
    }

    /// <summary>
    /// Card movements refer to a card through IDTessFid and to an accumulator through
    /// IDAccumulatoreFid, with the same values as TableField_ID in TessereFidConst and
    /// AccumulatoriFidConst. No caption constants are declared here.
    /// </summary>
    public class TessFidMovsConst
    {
        public const string TableName = "TesseraFidelity_Movimenti";
        public const string ViewName = "viewTesseraFidelity_Movimenti";
        public const string TableField_ID = "IDTessFidMov";
        public const string TableField_IDTessFid = "IDTessFid";
        public const string TableField_IDAccumulatoreFid = "IDAccumulatoreFid";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_CodContatoreSaldo = "CodContatoreSaldo";
        /// <summary>
        /// IDPVExec and IDPVDest are declared side by side, with CodPVExec and CodPVDest further
        /// down. Only the Exec side has a description column, DescrPVExec.
        /// </summary>
        public const string TableField_IDPVExec = "IDPVExec";
        public const string TableField_IDPVDest = "IDPVDest";
        public const string TableField_Data = "Data";
        public const string TableField_IDScontrino = "IDScontrino";
        public const string TableField_NumRigaScontrino = "NumRigaScontrino";
        public const string TableField_IDArtPremio = "IDArtPremio";
        /// <summary>
        /// IDTessFidMovRitiro is the row's own ID name with a suffix. It is a different column from
        /// TableField_ID and must not be used in its place.
        /// </summary>
        public const string TableField_IDTessFidMovRitiro= "IDTessFidMovRitiro";
        public const string TableField_Valore = "Valore";
        public const string TableField_CodArtPremio = "CodArtPremio";
        public const string TableField_Nota = "Nota";
        public const string TableField_FLEsportato = "FLEsportato";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodPVExec = "CodPVExec";
        public const string TableField_CodPVDest = "CodPVDest";
        public const string TableField_CodTessFid = "CodTessFid";
        public const string TableField_CodAccumulatoreFid = "CodAccumulatoreFid";
        public const string TableField_DescrPVExec = "DescrPVExec";
        public const string TableField_CodRegCassa = "CodRegCassa";
        public const string TableField_NumScontrino = "NumScontrino";
        public const string TableField_NumTransazione = "NumTransazione";
        public const string TableField_DataScontrino = "DataScontrino";
        public const string TableField_IDRaccoltaFid = "IDRaccoltaFid";
    }

    /// <summary>
    /// The ID value, IDClienteFid, is repeated by TessereFidConst, ClienteFidConsensiConst and
    /// AccumulatoreFidSaldiConst.
    /// </summary>
    public class ClientiFidConst
    {
        public const string TableName = "ClienteFidelity";
        public const string ViewName = "viewClienteFidelity";
        public const string TableField_ID = "IDClienteFid";
        public const string TableField_Codice = "Codice";
        public const string TableField_Nome = "Nome";
        public const string TableField_Cognome = "Cognome";
        public const string TableField_Indirizzo = "Indirizzo";
        public const string TableField_Citta = "Citta";
        public const string TableField_Prov = "Prov";
        public const string TableField_CAP = "CAP";
        public const string TableField_DataNascita = "DataNascita";
        public const string TableField_CittaNascita = "CittaNascita";
        /// <summary>
        /// Each Cod column from CodSesso to CodTitolo has a matching Descr column after
        /// TimeStampCol. Only DescrSesso and DescrTitolo have captions, and the Cod columns have
        /// none.
        /// </summary>
        public const string TableField_CodSesso = "CodSesso";
        public const string TableField_CodProfessione = "CodProfessione";
        public const string TableField_CodLivelloIstruzione = "CodLivelloIstruzione";
        public const string TableField_CodStatoCivile = "CodStatoCivile";
        public const string TableField_CodTitolo = "CodTitolo";
        public const string TableField_Telefono1 = "Telefono1";
        public const string TableField_Telefono2 = "Telefono2";
        public const string TableField_TelMobile = "TelMobile";
        public const string TableField_IndirizzoEMail = "IndirizzoEMail";
        public const string TableField_DataInserimento = "DataInserimento";
        public const string TableField_DataModifica = "DataModifica";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_DescrSesso = "DescrSesso";
        public const string TableField_DescrProfessione = "DescrProfessione";
        public const string TableField_DescrLivelloIstruzione = "DescrLivelloIstruzione";
        public const string TableField_DescrStatoCivile = "DescrStatoCivile";
        public const string TableField_DescrTitolo = "DescrTitolo";

        public const string CaptionField_DescrTitolo = "Titolo";
        public const string CaptionField_Nome = "Nome";
        public const string CaptionField_Cognome = "Cognome";
        public const string CaptionField_DataNascita = "Data Nascita";
        /// <summary>
        /// The captions Città and C.A.P. differ from their column names Citta and CAP, which is
        /// another reason captions come from constants rather than from column names.
        /// </summary>
        public const string CaptionField_Citta = "Città";
        public const string CaptionField_CAP = "C.A.P.";
        public const string CaptionField_IndirizzoEMail = "E-Mail";
        public const string CaptionField_DescrSesso = "Sesso";
        public const string CaptionField_Telefono1 = "Tel. 1";
        public const string CaptionField_Telefono2 = "Tel. 2";
        public const string CaptionField_TelMobile = "Tel. Mobile";
        public const string CaptionField_Indirizzo = "Indirizzo";
    }

    /// <summary>
    /// Consent rows carry IDClienteFid, equal to ClientiFidConst.TableField_ID, together with
    /// IDConsensoFid, FLConsenso and Data. The class has no captions.
    /// </summary>
    public class ClienteFidConsensiConst
    {
        public const string TableName = "ClienteFidelity_Consensi";
        public const string ViewName = "viewClienteFidelity_Consensi";
        public const string TableField_ID = "IDConsensoClienteFid";
        public const string TableField_IDClienteFid = "IDClienteFid";
        public const string TableField_IDConsensoFid = "IDConsensoFid";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_FLConsenso = "FLConsenso";
        public const string TableField_Data = "Data";
        public const string TableField_TimeStampCol = "TimeStampCol";
    }

    /// <summary>
    /// Like CategorieTessFidConst, it has no ViewName. TessereFidConst repeats its ID value as
    /// IDCircuitoTessFid.
    /// </summary>
    public class CircuitiTessFidConst
    {
        public const string TableName = "CircuitoTessereFidelity";
        public const string TableField_ID = "IDCircuitoTessFid";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
    }

    /// <summary>
    /// Accumulators name a collection through IDRaccoltaFid. The DataInizio, DataFine and
    /// PrioritaCasse columns of RaccolteFidConst reappear here with a RaccoltaFid suffix, and that
    /// class's Codice appears here as CodiceRaccoltaFid.
    /// </summary>
    public class AccumulatoriFidConst
    {
        public const string TableName = "AccumulatoreFidelity";
        public const string ViewName = "viewAccumulatoreFidelity";
        public const string TableField_ID = "IDAccumulatoreFid";
        public const string TableField_IDRaccoltaFid = "IDRaccoltaFid";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_ValorePuntiRifat = "ValorePuntiRifat";
        /// <summary>
        /// FLSaldoCasse is declared again in AccumulatoreFidSaldiConst, where its caption is the
        /// shorter Casse instead of Saldo Casse.
        /// </summary>
        public const string TableField_FLSaldoCasse = "FLSaldoCasse";
        public const string TableField_DataInizioRaccoltaFid = "DataInizioRaccoltaFid";
        public const string TableField_DataFineRaccoltaFid = "DataFineRaccoltaFid";
        public const string TableField_PrioritaCasseRaccoltaFid = "PrioritaCasseRaccoltaFid";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodiceRaccoltaFid = "CodiceRaccoltaFid";


        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_ValorePuntiRifat = "Valore Rifatturazione";
        public const string CaptionField_FLSaldoCasse = "Saldo Casse";
    }

    /// <summary>
    /// Balance rows are keyed by IDSaldoAccumulatoreTessFid. Their IDTessFid and IDAccumulatoreFid
    /// columns have the same values as TableField_ID in TessereFidConst and AccumulatoriFidConst.
    /// </summary>
    public class AccumulatoreFidSaldiConst
    {
        public const string TableName = "AccumulatoreFidelity_Saldo";
        public const string ViewName = "viewAccumulatoreFidelity_Saldo";
        public const string TableField_ID = "IDSaldoAccumulatoreTessFid";
        public const string TableField_IDTessFid = "IDTessFid";
        public const string TableField_CodTessFid = "CodTessFid";
        public const string TableField_IDAccumulatoreFid = "IDAccumulatoreFid";
        /// <summary>
        /// There are five balance kinds: Interno, Circolarita, Manuale, Utilizzati and Prenotati.
        /// Each is declared as a plain column and as a Figlie column, and later again with a Totale
        /// suffix. Among these, captions exist only for the Totale names.
        /// </summary>
        public const string TableField_SaldoInterno = "SaldoInterno";
        public const string TableField_SaldoInternoFiglie = "SaldoInternoFiglie";
        public const string TableField_SaldoCircolarita = "SaldoCircolarita";
        public const string TableField_SaldoCircolaritaFiglie = "SaldoCircolaritaFiglie";
        public const string TableField_SaldoManuale = "SaldoManuale";
        public const string TableField_SaldoManualeFiglie = "SaldoManualeFiglie";
        public const string TableField_SaldoUtilizzati = "SaldoUtilizzati";
        public const string TableField_SaldoUtilizzatiFiglie = "SaldoUtilizzatiFiglie";
        public const string TableField_SaldoPrenotati = "SaldoPrenotati";
        public const string TableField_SaldoPrenotatiFiglie = "SaldoPrenotatiFiglie";
        public const string TableField_DataPrimaSpesa = "DataPrimaSpesa";
        public const string TableField_DataUltimaSpesa = "DataUltimaSpesa";
        /// <summary>
        /// Of the four SaldoTotale columns, only SaldoTotaleTessera has a caption, and that caption
        /// reads Saldo Totale even though a column named SaldoTotale also exists.
        /// </summary>
        public const string TableField_SaldoTotaleTessera = "SaldoTotaleTessera";
        public const string TableField_SaldoTotaleFiglie = "SaldoTotaleFiglie";
        public const string TableField_SaldoTotale = "SaldoTotale";
        public const string TableField_SaldoTotaleVerRitiroPren = "SaldoTotaleVerRitiroPren";
        public const string TableField_IDClienteFid = "IDClienteFid";
        public const string TableField_CodAccumulatoreFid = "CodAccumulatoreFid";
        public const string TableField_DescrAccumulatoreFid = "DescrAccumulatoreFid";
        public const string TableField_FLSaldoCasse = "FLSaldoCasse";
        public const string TableField_IDRaccoltaFid = "IDRaccoltaFid";
        public const string TableField_CodRaccoltaFid = "CodRaccoltaFid";
        public const string TableField_DescrRaccoltaFid = "DescrRaccoltaFid";
        public const string TableField_PrioritaCasseRaccoltaFid = "PrioritaCasseRaccoltaFid";
        public const string TableField_SaldoInternoTotale = "SaldoInternoTotale";
        public const string TableField_SaldoCircolaritaTotale = "SaldoCircolaritaTotale";
        public const string TableField_SaldoManualeTotale = "SaldoManualeTotale";
        public const string TableField_SaldoUtilizzatiTotale = "SaldoUtilizzatiTotale";
        public const string TableField_SaldoPrenotatiTotale = "SaldoPrenotatiTotale";
        public const string TableField_IDClienteFidEncoded = "IDClienteFidEncoded";
        public const string TableField_IDPVTessFid = "IDPVTessFid";
        public const string TableField_CodPVTessFid = "CodPVTessFid";
        /// <summary>
        /// The collection's dates are repeated here. This class also includes
        /// DataFineRitiroPremiRaccoltaFid, which AccumulatoriFidConst does not declare.
        /// </summary>
        public const string TableField_DataInizioRaccoltaFid = "DataInizioRaccoltaFid";
        public const string TableField_DataFineRaccoltaFid = "DataFineRaccoltaFid";
        public const string TableField_DataFineRitiroPremiRaccoltaFid = "DataFineRitiroPremiRaccoltaFid";
        public const string TableField_FLAttendibile = "FLAttendibile";

        public const string CaptionField_DescrRaccoltaFid = "Raccolta";
        public const string CaptionField_DescrAccumulatoreFid = "Accumulatore";
        public const string CaptionField_FLSaldoCasse = "Casse";
        public const string CaptionField_DataPrimaSpesa = "Data Prima Spesa";
        public const string CaptionField_DataUltimaSpesa = "Data Ultima Spesa";
        public const string CaptionField_SaldoInternoTotale = "Saldo Interno";
        public const string CaptionField_SaldoCircolaritaTotale = "Saldo Circolarita";
        public const string CaptionField_SaldoManualeTotale = "Saldo Manuale";
        public const string CaptionField_SaldoUtilizzatiTotale = "Saldo Utilizzati";
        public const string CaptionField_SaldoPrenotatiTotale = "Saldo Prenotati";
        public const string CaptionField_SaldoTotaleTessera = "Saldo Totale";
    }

}
