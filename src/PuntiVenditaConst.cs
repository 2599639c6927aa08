/*
 * Names the store table and its view. These cover identity and company registration data,
 * head-office and business addresses with country links, activation dates, FatturaPA export
 * settings, sales-document switches and suffixes, e-commerce dates, and view-only model and
 * country columns, followed by grid captions. The key string IDPV is repeated as a separate
 * constant in the register, operator, tender, calendar, statistics, closure and cash-check
 * classes, so renaming it here alone changes none of those. View-only names must be read through
 * ViewName.
 */
namespace Sydadex.Base
{
    public class PuntiVenditaConst
    {
        // Tabella
        public const string TableName = "PuntoVendita";
        //vista
        public const string ViewName = "viewPuntoVendita";
        // Campi
        public const string TableField_ID = "IDPV";
        public const string TableField_IDClusterPrezzi = "IDClusterPrezzi";
        public const string TableField_Codice = "Codice";
        public const string TableField_CodChiusuraSettimanale = "CodChiusuraSettimanale";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_RagioneSociale = "RagioneSociale";
        public const string TableField_CittaRegistroImprese = "CittaRegistroImprese";
        public const string TableField_NumRegistrazioneCCIAA = "NumRegistrazioneCCIAA";
        public const string TableField_CapitaleSociale = "CapitaleSociale";
        /// <summary>
        /// There are two address groups, Sede and Attivita, and each has its own street, postal
        /// code, city, province and country link columns. Captions for the Attivita group drop the
        /// suffix, e.g. "Indirizzo" rather than "Indirizzo Sede".
        /// </summary>
        public const string TableField_IndirizzoSede = "IndirizzoSede";
        public const string TableField_CAPSede = "CAPSede";
        public const string TableField_CittaSede = "CittaSede";
        public const string TableField_IDNazioneSede = "IDNazioneSede";
        public const string TableField_ProvinciaSede = "ProvinciaSede";
        public const string TableField_PartitaIVA = "PartitaIVA";
        public const string TableField_CodiceFiscale = "CodiceFiscale";
        public const string TableField_CAPAttivita = "CAPAttivita";
        public const string TableField_IndirizzoAttivita = "IndirizzoAttivita";
        public const string TableField_ProvinciaAttivita = "ProvinciaAttivita";
        public const string TableField_CittaAttivita = "CittaAttivita";
        public const string TableField_IDNazioneAttivita = "IDNazioneAttivita";
        public const string TableField_DataAttivazione = "DataAttivazione";
        public const string TableField_DataDisattivazione = "DataDisattivazione";
        public const string TableField_UltimaDataImportDocVend = "UltimaDataImportDocVend";
        public const string TableField_IndirizzoEMail = "IndirizzoEMail";
        /// <summary>
        /// FatturaPA_SiglaNazione further down comes from the view and sits beside the stored
        /// FatturaPA_IDNazione link.
        /// </summary>
        public const string TableField_FatturaPA_FLAbilitaExport = "FatturaPA_FLAbilitaExport";
        public const string TableField_FatturaPA_IDNazione = "FatturaPA_IDNazione";
        public const string TableField_FatturaPA_Codice = "FatturaPA_Codice";
        public const string TableField_FatturaPA_CodRegimeFiscale = "FatturaPA_CodRegimeFiscale";
        public const string TableField_FatturaPA_ProgressivoInvio = "FatturaPA_ProgressivoInvio";
        public const string TableField_FLAbilitaInsDocVend = "FLAbilitaInsDocVend";
        public const string TableField_FLCorrispettiviVentilazioneIVA = "FLCorrispettiviVentilazioneIVA";
        /// <summary>
        /// The six DocVendSuffisso names share one prefix and differ only in their ending.
        /// </summary>
        public const string TableField_DocVendSuffissoDDT = "DocVendSuffissoDDT";
        public const string TableField_DocVendSuffissoFattAcc = "DocVendSuffissoFattAcc";
        public const string TableField_DocVendSuffissoFattDiff = "DocVendSuffissoFattDiff";
        public const string TableField_DocVendSuffissoNotaCredito = "DocVendSuffissoNotaCredito";
        public const string TableField_DocVendSuffissoResoMerci = "DocVendSuffissoResoMerci";
        public const string TableField_DocVendSuffissoPreventivo = "DocVendSuffissoPreventivo";
        public const string TableField_DataModifica = "DataModifica";
        public const string TableField_TimeStampCol = "TimeStampCol";
        /// <summary>
        /// View-only names are not all in one block. The five names from ECommDataInvioVariazioni
        /// to TPVariazioniCodVersione lack the view marker, and FatturaPA_SiglaNazione and
        /// SiglaNazioneSede after them have it again, so check each name before reading it from
        /// TableName.
        /// </summary>
        public const string TableField_DescrClusterPrezzi = "DescrClusterPrezzi"; // campo aggiunti nella vista
        public const string TableField_DescrModelloCasse = "DescrModelloCasse"; // campo aggiunti nella vista
        public const string TableField_DescrModelloBilance = "DescrModelloBilance"; // campo aggiunti nella vista
        public const string TableField_CodModelloCasse = "CodModelloCasse"; // campo aggiunti nella vista
        public const string TableField_CodModelloBilance = "CodModelloBilance"; // campo aggiunti nella vista
        public const string TableField_CodModelloEtichette = "CodModelloEtichette"; // campo aggiunti nella vista
        public const string TableField_ECommDataInvioVariazioni = "ECommDataInvioVariazioni";
        public const string TableField_ECommDataRicezioneOrdini = "ECommDataRicezioneOrdini";
        public const string TableField_FLMagEsterno = "FLMagEsterno";
        public const string TableField_FLDeposito = "FLDeposito";
        public const string TableField_TPVariazioniCodVersione = "TPVariazioniCodVersione";
        public const string TableField_FatturaPA_SiglaNazione = "FatturaPA_SiglaNazione"; // campo aggiunti nella vista
        public const string TableField_SiglaNazioneSede = "SiglaNazioneSede"; // campo aggiunti nella vista
        /// <summary>
        /// Caption names mostly mirror the field they label, e.g. CaptionField_PartitaIVA gives
        /// "Partita I.V.A." for PartitaIVA. The last three, from DescrClusterPrezzi to
        /// DescrModelloBilance, label view-only columns.
        /// </summary>
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_RagioneSociale1 = "Ragione Sociale";
        public const string CaptionField_IndirizzoSede = "Indirizzo Sede";
        public const string CaptionField_CAPSede = "C.A.P. Sede";
        public const string CaptionField_CittaSede = "Città Sede";
        public const string CaptionField_ProvinciaSede = "Provincia Sede";
        public const string CaptionField_PartitaIVA = "Partita I.V.A.";
        public const string CaptionField_CodiceFiscale = "Codice Fiscale";
        public const string CaptionField_CAPAttivita = "C.A.P.";
        public const string CaptionField_IndirizzoAttivita = "Indirizzo";
        public const string CaptionField_ProvinciaAttivita = "Prov.";
        public const string CaptionField_CittaAttivita = "Città";
        public const string CaptionField_DescrClusterPrezzi = "Cluster Prezzi";
        public const string CaptionField_DescrModelloCasse = "Modello Casse";
        public const string CaptionField_DescrModelloBilance = "Modello Bilance";

    }
}
