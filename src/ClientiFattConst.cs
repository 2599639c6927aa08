/*
 * Holds string constants that name database tables, views, columns and display captions for
 * billing customers and the records around them, with one class per table. Every field is a public
 * const string, so an instance holds no state and each empty constructor does nothing; callers
 * read the values through the class name. C# copies const values into each calling assembly at
 * compile time, so a changed value reaches a caller only after that caller is rebuilt. ID column
 * names repeat with identical text across classes, and that shared text is how one class's key
 * column name lines up with another class's reference column.
 */
using System;

namespace Sydadex.Base
{
    /// <summary>
    /// Groups the billing customer's table name, view name, column names and captions.
    /// TableField_ID here is "IDClienteFatt", the same text as TableField_IDClienteFatt in the
    /// destination, instalment header, due date and payment classes below. Changing it alone would
    /// leave those constants naming a column that no longer matches this key.
    /// </summary>
    public class ClientiFattConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione";
        /// <summary>
        /// Differs from TableName only by the leading "view" prefix, and every class here that
        /// declares both a table and a view name follows that pattern.
        /// </summary>
        public const String ViewName = "viewClienteFatturazione";
        public const String TableField_ID = "IDClienteFatt";
        public const String TableField_Codice = "Codice";
        public const String TableField_Descrizione = "Descrizione";
        public const String TableField_RagioneSociale = "RagioneSociale";
        public const String TableField_Cognome = "Cognome";
        public const String TableField_Indirizzo = "Indirizzo";
        public const String TableField_Citta = "Citta";
        public const String TableField_Provincia = "Provincia";
        public const String TableField_CAP = "CAP";
        public const String TableField_IDNazione = "IDNazione";
        public const String TableField_PartitaIVA = "PartitaIVA";
        public const String TableField_CodiceFiscale = "CodiceFiscale";
        public const String TableField_Telefono = "Telefono";
        public const String TableField_Telefono2 = "Telefono2";
        public const String TableField_Telefono3 = "Telefono3";
        public const String TableField_IndirizzoEMail = "IndirizzoEMail";
        public const String TableField_IDAssortimentoArt = "IDAssortimentoArt";
        /// <summary>
        /// Same text as ClienteFattSchemiPagConst.TableField_ID, so one column name ties a customer
        /// row to a payment scheme row; both constants must change together.
        /// </summary>
        public const String TableField_IDSchemaPagClienteFatt = "IDSchemaPagClienteFatt";
        public const String TableField_IDClusterPrezzi = "IDClusterPrezzi";
        public const String TableField_CodPrezzo = "CodPrezzo";
        public const String TableField_ScontoPerc = "ScontoPerc";
        public const String TableField_FLSoloOrdini = "FLSoloOrdini";
        public const String TableField_FLExportListinoArt = "FLExportListinoArt";
        public const String TableField_FLEsportato = "FLEsportato";
        public const String TableField_FatturaPA_CodTipo = "FatturaPA_CodTipo";
        public const String TableField_FatturaPA_IDNazione = "FatturaPA_IDNazione";
        public const String TableField_FatturaPA_Codice = "FatturaPA_Codice";
        public const String TableField_FatturaPA_CodEsigibilitaIVA = "FatturaPA_CodEsigibilitaIVA";
        public const String TableField_FatturaPA_IndirizzoPEC = "FatturaPA_IndirizzoPEC";
        public const String TableField_Portale_FLEnable = "Portale_FLEnable";
        public const String TableField_Portale_Password = "Portale_Password";
        public const String TableField_Portale_CodLingua = "Portale_CodLingua";
        /// <summary>
        /// Same text as PrioritaOrdiniConst.TableField_ID, so this column name matches the priority
        /// table's key name.
        /// </summary>
        public const String TableField_IDPrioritaOrdini = "IDPrioritaOrdini";
        public const String TableField_DocVendExport_CodTipo = "DocVendExport_CodTipo";
        public const String TableField_DocVendExport_Path = "DocVendExport_Path";
        /// <summary>
        /// Carries the DocVendExport_ prefix, so its text is not equal to
        /// ArtTipiCodiceAltConst.TableField_ID ("IDArtTipoCodAlt"); a lookup using that constant
        /// will not find this column.
        /// </summary>
        public const String TableField_DocVendExport_IDArtTipoCodAlt = "DocVendExport_IDArtTipoCodAlt";
        public const String TableField_FLPrezziNettoIVA = "FLPrezziNettoIVA";
        /// <summary>
        /// Declared with the lowercase string keyword, which is an alias for System.String, so the
        /// type is the same as its neighbours.
        /// </summary>
        public const string TableField_FLDocVendCreaNoteRif = "FLDocVendCreaNoteRif";
        public const String TableField_CodTipoStampaDDT = "CodTipoStampaDDT";
        public const String TableField_InfoExport = "InfoExport";
        /// <summary>
        /// Same text as AgentiConst.TableField_ID, so this column name matches the agent table's
        /// key name.
        /// </summary>
        public const String TableField_IDAgente = "IDAgente";
        public const string TableField_NotaAllergie = "NotaAllergie";
        public const String TableField_NotaDocVend = "NotaDocVend";
        public const String TableField_Nota = "Nota";
        /// <summary>
        /// The name "TimeStampCol" recurs with identical text in most classes here, so code that
        /// reads that column by name can use any class's constant.
        /// </summary>
        public const String TableField_TimeStampCol = "TimeStampCol";
        public const String TableField_FLScadenzePagamentoAperte = "FLScadenzePagamentoAperte";
        public const String TableField_SiglaNazione = "SiglaNazione";
        public const String TableField_FatturaPA_SiglaNazione = "FatturaPA_SiglaNazione";
        public const String TableField_Nominativo = "Nominativo";
        public const String TableField_IndirizzoCompleto = "IndirizzoCompleto";
        public const String TableField_CodClusterPrezzi = "CodClusterPrezzi";

        /// <summary>
        /// Each CaptionField_X pairs with TableField_X by suffix. Here only six columns get
        /// captions, and caption text may differ from the column text: PartitaIVA is shown as
        /// "Partita I.V.A.", and RagioneSociale gains a space.
        /// </summary>
        public const String CaptionField_Codice = "Codice";
        public const String CaptionField_RagioneSociale = "Ragione Sociale";
        public const String CaptionField_Cognome = "Cognome";
        public const String CaptionField_PartitaIVA = "Partita I.V.A.";
        public const String CaptionField_CodiceFiscale = "Codice Fiscale";
        public const String CaptionField_Nominativo = "Nominativo";



        #endregion
        /// <summary>
        /// The empty constructor adds nothing. Since every field is const, an instance neither
        /// stores nor changes any value.
        /// </summary>
        public ClientiFattConst()
        {
        }
    }

    /// <summary>
    /// Names for delivery destinations. Each row points to a billing customer through
    /// TableField_IDClienteFatt, whose text equals ClientiFattConst.TableField_ID.
    /// </summary>
    public class ClienteFattDestinazioniConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_Destinazioni";
        public const String ViewName = "viewClienteFatturazione_Destinazioni";
        public const String TableField_ID = "IDClienteFattDest";
        public const String TableField_IDClienteFatt = "IDClienteFatt";
        public const String TableField_Codice = "Codice";
        public const String TableField_Descrizione = "Descrizione";
        public const String TableField_Citta = "Citta";
        public const String TableField_CAP = "CAP";
        public const String TableField_SiglaProv = "SiglaProv";
        public const String TableField_Indirizzo = "Indirizzo";
        public const String TableField_IDNazione = "IDNazione";
        /// <summary>
        /// This member and the next are spelled with "Tablefield_" and a lowercase f. C# names are
        /// case sensitive, so references must use exactly this spelling.
        /// </summary>
        public const String Tablefield_Telefono = "Telefono";
        public const String Tablefield_IndirizzoEmail = "IndirizzoEmail";
        public const String TableField_RagioneSociale = "RagioneSociale";
        public const String TableField_PortaleB2B_Password = "PortaleB2B_Password";
        /// <summary>
        /// "IDPV" has the same text here as in the due date, supplier store and payment link
        /// classes, so one constant name serves all of them.
        /// </summary>
        public const String TableField_IDPV = "IDPV";
        public const String TableField_InfoExport = "InfoExport";
        public const String TableField_Nota = "Nota";
        public const String TableField_TimeStampCol = "TimeStampCol";
        public const String TableField_DescrPV = "DescrPV";
        public const String TableField_Localita = "Localita";
        public const String TableField_IndirizzoCompleto = "IndirizzoCompleto";

        public const String CaptionField_Codice = "Codice";
        public const String CaptionField_Descrizione = "Descrizione";
        public const String CaptionField_Indirizzo = "Indirizzo";
        public const String CaptionField_Localita = "Localita";
        /// <summary>
        /// The header text is "Punto Vendita", not the column name "DescrPV". A screen that labels
        /// columns from these constants shows different text than the raw column name.
        /// </summary>
        public const String CaptionField_DescrPV = "Punto Vendita";
        public const String CaptionField_Nota = "Nota";
        #endregion
        public ClienteFattDestinazioniConst()
        {
        }
    }

    /// <summary>
    /// Names for payment schemes. Its key text "IDSchemaPagClienteFatt" matches
    /// ClientiFattConst.TableField_IDSchemaPagClienteFatt and
    /// ClienteFattSchemaPagRateConst.TableField_IDSchemaPagClienteFatt, so this class is the one
    /// both of them point at.
    /// </summary>
    public class ClienteFattSchemiPagConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_SchemaPagamento";
        public const String ViewName = "viewClienteFatturazione_SchemaPagamento";
        public const String TableField_ID = "IDSchemaPagClienteFatt";
        public const String TableField_Codice = "Codice";
        public const String TableField_CodTipoPagamento = "CodTipoPagamento";
        public const String TableField_Descrizione = "Descrizione";
        /// <summary>
        /// Same text as ClienteFattPagamentiConst.TableField_IDContoCorrente, so both classes use
        /// one column name for this reference.
        /// </summary>
        public const String TableField_IDContoCorrente = "IDContoCorrente";
        public const String TableField_FLDefault = "FLDefault";
        /// <summary>
        /// A second flag next to FLDefault with its own column and its own caption below, so the
        /// two are read and shown separately.
        /// </summary>
        public const String TableField_FLDefaultEComm = "FLDefaultEComm";
        public const String TableField_Nota = "Nota";
        public const String TableField_TimeStampCol = "TimeStampCol";
        public const String TableField_DescrTipoPagamento = "DescrTipoPagamento";
        public const String TableField_DescrContoCorrente = "DescrContoCorrente";
        public const String TableField_ContoCorrenteABI = "ContoCorrenteABI";
        public const String TableField_ContoCorrenteCAB = "ContoCorrenteCAB";
        public const String TableField_ContoCorrenteConto = "ContoCorrenteConto";

        public const String CaptionField_Codice = "Codice";
        public const String CaptionField_Descrizione = "Descrizione";
        public const String CaptionField_FLDefault = "Predefinito";
        public const String CaptionField_FLDefaultEComm = "Predefinito E-Commerce";
        public const String CaptionField_Nota = "Nota";
        public const String CaptionField_DescrTipoPagamento = "Tipo";
        #endregion
        public ClienteFattSchemiPagConst()
        {
        }
    }

    /// <summary>
    /// Names for instalment headers. Its key text "IDClienteFattScadenzaPagTestata" equals
    /// TableField_IDClienteFattScadenzaPagTestata in ClientiFattScadenzePagConst and in
    /// ClienteFattPagamentoScadenzeConst, so those two classes point back here through this one
    /// column name.
    /// </summary>
    public class ClientiFattScadenzePagTestateConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_ScadenzarioPagamenti_Testata";
        public const String ViewName = "viewClienteFatturazione_ScadenzarioPagamenti_Testata";
        public const String TableField_ID = "IDClienteFattScadenzaPagTestata";
        public const String TableField_IDClienteFatt = "IDClienteFatt";
        public const String TableField_CodClienteFatt = "CodClienteFatt";
        public const String TableField_NominativoClienteFatt = "NominativoClienteFatt";
        public const String TableField_Data = "Data";
        /// <summary>
        /// Importo, ImportoPagato, ImportoPagare and FLPagata use the same column texts as in
        /// ClientiFattScadenzePagConst, so code that reads those columns by name works against
        /// either object.
        /// </summary>
        public const String TableField_Importo = "Importo";
        public const String TableField_ImportoPagato = "ImportoPagato";
        public const String TableField_ImportoPagare = "ImportoPagare";
        public const String TableField_FLPagata = "FLPagata";


        public const String CaptionField_NominativoClienteFatt = "Cliente";
        public const String CaptionField_Data = "Data";
        /// <summary>
        /// The header for the Importo column reads "Importo Rata", the same text as
        /// ClientiFattScadenzePagConst.CaptionField_ImportoRata, so both grids show matching
        /// headers.
        /// </summary>
        public const String CaptionField_Importo = "Importo Rata";
        public const String CaptionField_ImportoPagato = "Importo Pagato";
        public const String CaptionField_ImportoPagare = "Importo Pagare";
        public const String CaptionField_FLPagata = "Pagata";

        #endregion
        public ClientiFattScadenzePagTestateConst()
        {
        }
    }

    /// <summary>
    /// Names for individual due dates. Each row points to a billing customer, an instalment header
    /// and a scheme instalment. Its own key text "IDScadenzaPagClienteFatt" is repeated in
    /// ClienteFattPagamentoScadenzeConst, so payment links point at these rows.
    /// </summary>
    public class ClientiFattScadenzePagConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_ScadenzarioPagamenti";
        /// <summary>
        /// Spelled viewName with a lowercase v here, unlike ViewName in most classes. Since C#
        /// names are case sensitive, references must use this exact spelling.
        /// </summary>
        public const String viewName = "viewClienteFatturazione_ScadenzarioPagamenti";
        public const String TableField_ID = "IDScadenzaPagClienteFatt";
        public const String TableField_IDClienteFatt = "IDClienteFatt";
        public const String TableField_IDPV = "IDPV";
        /// <summary>
        /// Same text as ClienteFattSchemaPagRateConst.TableField_ID, so this column name matches
        /// the scheme instalment key.
        /// </summary>
        public const String TableField_IDSchemaPagClienteFattRata = "IDSchemaPagClienteFattRata";
        public const String TableField_IDDoc = "IDDoc";
        public const String TableField_FLDocRifat = "FLDocRifat";
        public const String TableField_Data = "Data";
        public const String TableField_Importo = "Importo";
        public const String TableField_Nota = "Nota";
        public const String TableField_TimeStampCol = "TimeStampCol";
        /// <summary>
        /// Same text as ClientiFattScadenzePagTestateConst.TableField_ID, so this column name
        /// matches the instalment header key.
        /// </summary>
        public const String TableField_IDClienteFattScadenzaPagTestata = "IDClienteFattScadenzaPagTestata";
        public const String TableField_DescrTipoPagamento = "DescrTipoPagamento";
        public const String TableField_CodPV = "CodPV";
        public const String TableField_DescrPV = "DescrPV";
        public const String TableField_CodTipoDoc = "CodTipoDoc";
        public const String TableField_NumeroDoc = "NumeroDoc";
        public const String TableField_DataDoc = "DataDoc";
        public const String TableField_DescrTipoDoc = "DescrTipoDoc";
        public const String TableField_TotaleDoc = "TotaleDoc";
        public const String TableField_NominativoClienteFatt = "NominativoClienteFatt";
        public const String TableField_CodClienteFatt = "CodClienteFatt";
        public const String TableField_ImportoPagato = "ImportoPagato";
        public const String TableField_ImportoPagare = "ImportoPagare";
        public const String TableField_FLPagata = "FLPagata";
        /// <summary>
        /// Declared with the string keyword, which is the same type as String elsewhere in the
        /// class.
        /// </summary>
        public const string TableField_ElencoPagamenti = "ElencoPagamenti";

        public const String CaptionField_DescrTipoPagamento = "Tipo Pagamento";
        public const String CaptionField_Data = "Data";
        /// <summary>
        /// Two captions cover amounts: "Importo Rata" and "Importo". A caller picks one for the
        /// Importo column depending on the screen.
        /// </summary>
        public const String CaptionField_ImportoRata = "Importo Rata";
        public const String CaptionField_Importo = "Importo";
        public const String CaptionField_Nota = "Nota";
        public const String CaptionField_NominativoClienteFatt = "Cliente";
        public const String CaptionField_CodPV = "Cod. PV";
        public const String CaptionField_DescrPV = "Descr. PV";
        public const String CaptionField_NumeroDoc = "Numero Doc.";
        /// <summary>
        /// CaptionField_Numero, CaptionField_Tipo and CaptionField_Totale are shorter headers next
        /// to "Numero Doc.", "Tipo Doc." and "Totale Doc.". No TableField constant shares their
        /// suffixes, so a caller pairs them with NumeroDoc, DescrTipoDoc and TotaleDoc by choice.
        /// </summary>
        public const String CaptionField_Numero = "Numero";
        public const String CaptionField_DataDoc = "Data Doc.";
        public const String CaptionField_DescrTipoDoc = "Tipo Doc.";
        public const String CaptionField_Tipo = "Tipo";
        public const String CaptionField_TotaleDoc = "Totale Doc.";
        public const String CaptionField_Totale = "Totale";
        public const String CaptionField_ImportoPagato = "Importo Pagato";
        public const String CaptionField_ImportoPagare = "Importo Pagare";
        public const String CaptionField_FLPagata = "Pagata";
        public const string CaptionField_ElencoPagamenti = "Pagamenti";

        #endregion
        public ClientiFattScadenzePagConst()
        {
        }
    }

    /// <summary>
    /// Names for the instalments of a payment scheme. Each row points to its scheme through
    /// TableField_IDSchemaPagClienteFatt, and its own key text "IDSchemaPagClienteFattRata" is
    /// repeated in ClientiFattScadenzePagConst.
    /// </summary>
    public class ClienteFattSchemaPagRateConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_SchemaPagamento_Rata";
        /// <summary>
        /// Spelled viewName with a lowercase v, as in ClientiFattScadenzePagConst, so references
        /// must match that spelling.
        /// </summary>
        public const String viewName = "viewClienteFatturazione_SchemaPagamento_Rata";
        public const String TableField_ID = "IDSchemaPagClienteFattRata";
        public const String TableField_IDSchemaPagClienteFatt = "IDSchemaPagClienteFatt";
        public const String TableField_Giorni = "Giorni";
        public const String TableField_Percentuale = "Percentuale";
        public const String TableField_FLFineMese = "FLFineMese";
        public const String TableField_CostoAggVal = "CostoAggVal";
        public const String TableField_CostoAggPerc = "CostoAggPerc";
        public const String TableField_TimeStampCol = "TimeStampCol";

        public const String CaptionField_Giorni = "Giorni";
        public const String CaptionField_Percentuale = "Percentuale";
        /// <summary>
        /// The FLFineMese column is shown under the header "Fine Mese", so caption text and column
        /// text differ here.
        /// </summary>
        public const String CaptionField_FLFineMese = "Fine Mese";
        public const String CaptionField_CostoAggVal = "Costo Agg. Val.";
        public const String CaptionField_CostoAggPerc = "Costo Agg. Perc.";

        #endregion
        public ClienteFattSchemaPagRateConst()
        {
        }
    }

    /// <summary>
    /// Names for customer payments. Its key text "IDPagamentoClienteFatt" equals
    /// ClienteFattPagamentoScadenzeConst.TableField_IDPagamentoClienteFatt, and the IDClienteFatt
    /// column matches ClientiFattConst.TableField_ID.
    /// </summary>
    public class ClienteFattPagamentiConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_Pagamenti";
        public const String ViewName = "viewClienteFatturazione_Pagamenti";
        public const String TableField_ID = "IDPagamentoClienteFatt";
        public const String TableField_IDClienteFatt = "IDClienteFatt";
        public const String TableField_CodTipo = "CodTipo";
        public const String TableField_Data = "Data";
        public const String TableField_IDContoCorrente = "IDContoCorrente";
        public const String TableField_NumeroAssegno = "NumeroAssegno";
        public const String TableField_CROBonifico = "CROBonifico";
        public const String TableField_DataValuta = "DataValuta";
        public const String TableField_InfoAggiuntive = "InfoAggiuntive";
        public const String TableField_Nota = "Nota";
        public const String TableField_TimeStampCol = "TimeStampCol";
        public const String TableField_DescrTipo = "DescrTipo";
        public const String TableField_DescrContoCorrente = "DescrContoCorrente";
        public const String TableField_CodClienteFatt = "CodClienteFatt";
        public const String TableField_DescrClienteFatt = "DescrClienteFatt";
        public const String TableField_Importo = "Importo";
        public const String TableField_IDsScadenzePagamento = "IDsScadenzePagamento";

        /// <summary>
        /// The header reads "Cod. Cliente" while the column is "CodClienteFatt", so the two texts
        /// are not the same.
        /// </summary>
        public const String CaptionField_CodClienteFatt = "Cod. Cliente";
        public const String CaptionField_RagioneSociale = "Ragione Sociale";
        public const String CaptionField_DescrContoCorrente = "Conto Corrente";
        public const String CaptionField_DescrTipo = "Tipo";
        public const String CaptionField_Data = "Data";
        public const String CaptionField_NumeroAssegno = "Numero Assegno";
        public const String CaptionField_CROBonifico = "CRO Bonifico";
        public const String CaptionField_DataValuta = "Data Valuta";
        public const String CaptionField_Importo = "Importo";
        public const String CaptionField_InfoAggiuntive = "Info Aggiuntive";
        public const String CaptionField_Nota = "Nota";
        #endregion
        public ClienteFattPagamentiConst()
        {
        }
    }

    /// <summary>
    /// Names for link rows between payments and due dates. One row holds both
    /// TableField_IDPagamentoClienteFatt, which matches the payment key, and
    /// TableField_IDScadenzaPagClienteFatt, which matches the due date key, together with its own
    /// Importo.
    /// </summary>
    public class ClienteFattPagamentoScadenzeConst
    {
        #region Costanti
        public const String TableName = "ClienteFatturazione_PagamentiScadenze";
        public const String ViewName = "viewClienteFatturazione_PagamentiScadenze";
        public const String TableField_ID = "IDPagamentoScadenzaClienteFatt";
        public const String TableField_IDPagamentoClienteFatt = "IDPagamentoClienteFatt";
        public const String TableField_IDScadenzaPagClienteFatt = "IDScadenzaPagClienteFatt";
        /// <summary>
        /// Importo, ImportoScadenza and ImportoPagamento are three separate amount columns, so each
        /// must be read by its own name.
        /// </summary>
        public const String TableField_Importo = "Importo";
        public const String TableField_TimeStampCol = "TimeStampCol";
        public const String TableField_IDClienteFattScadenzaPagTestata = "IDClienteFattScadenzaPagTestata";
        public const String TableField_DataScadenza = "DataScadenza";
        public const String TableField_ImportoScadenza = "ImportoScadenza";
        public const String TableField_IDPV = "IDPV";
        public const String TableField_DescrPV = "DescrPV";
        public const String TableField_DataDoc = "DataDoc";
        public const String TableField_NumeroDoc = "NumeroDoc";
        public const String TableField_DescrTipoDoc = "DescrTipoDoc";
        public const String TableField_TotaleDoc = "TotaleDoc";
        public const String TableField_DataPagamento = "DataPagamento";
        public const String TableField_DescrTipoPagamento = "DescrTipoPagamento";
        public const String TableField_ImportoPagamento = "ImportoPagamento";
        public const String TableField_DescrContoCorrentePagamento = "DescrContoCorrentePagamento";
        public const String TableField_NumeroAssegnoPagamento = "NumeroAssegnoPagamento";
        public const String TableField_CROBonificoPagamento = "CROBonificoPagamento";
        public const String TableField_DataValutaPagamento = "DataValutaPagamento";
        public const String TableField_InfoAggiuntivePagamento = "InfoAggiuntivePagamento";
        public const String TableField_NotaPagamento = "NotaPagamento";

        /// <summary>
        /// Several captions share text, so a header alone cannot tell which column it labels. For
        /// example, ImportoScadenza, TotaleDoc and ImportoPagamento all show "Importo", while
        /// Importo shows "Importo Pagato". DataScadenza, Data and DataPagamento all show "Data",
        /// and DescrTipoDoc and DescrTipoPagamento both show "Tipo".
        /// </summary>
        public const String CaptionField_DataScadenza = "Data";
        public const String CaptionField_ImportoScadenza = "Importo";
        public const String CaptionField_Importo = "Importo Pagato";
        public const String CaptionField_DescrPV = "Descr. PV";
        public const String CaptionField_Data = "Data";
        public const String CaptionField_NumeroDoc = "Numero";
        public const String CaptionField_DescrTipoDoc = "Tipo";
        public const String CaptionField_TotaleDoc = "Importo";
        public const String CaptionField_DescrContoCorrentePagamento = "Conto Corrente";
        public const String CaptionField_DescrTipoPagamento = "Tipo";
        public const String CaptionField_DataPagamento = "Data";
        public const String CaptionField_NumeroAssegnoPagamento = "Numero Assegno";
        public const String CaptionField_CROBonificoPagamento = "CRO Bonifico";
        public const String CaptionField_DataValutaPagamento = "Data Valuta";
        public const String CaptionField_ImportoPagamento = "Importo";
        public const String CaptionField_InfoAggiuntivePagamento = "Info Aggiuntive";
        public const String CaptionField_NotaPagamento = "Nota";

        #endregion
        public ClienteFattPagamentoScadenzeConst()
        {
        }
    }


    /// <summary>
    /// Names for sales agents. TableField_ID "IDAgente" equals
    /// ClientiFattConst.TableField_IDAgente, so a billing customer row and an agent row share this
    /// column name.
    /// </summary>
    public class AgentiConst
    {
        #region Costanti
        public const String TableName = "Agente";
        public const String ViewName = "viewAgente";
        public const String TableField_ID = "IDAgente";
        public const String TableField_Codice = "Codice";
        public const String TableField_Descrizione = "Descrizione";
        public const String TableField_Nota = "Nota";
        public const String TableField_TimeStampCol = "TimeStampCol";
        /// <summary>
        /// The NumCliFatt column is shown under the header "Num. Clienti Fatt."
        /// (CaptionField_NumCliFatt below).
        /// </summary>
        public const String TableField_NumCliFatt = "NumCliFatt";

        public const String CaptionField_Codice = "Codice";
        public const String CaptionField_Descrizione = "Descrizione";
        public const String CaptionField_Nota = "Nota";
        public const String CaptionField_NumCliFatt = "Num. Clienti Fatt.";
        #endregion
        public AgentiConst()
        {
        }
    }

    /// <summary>
    /// Names for order priorities. The key text "IDPrioritaOrdini" equals
    /// ClientiFattConst.TableField_IDPrioritaOrdini, so a customer row and a priority row share
    /// this column name.
    /// </summary>
    public class PrioritaOrdiniConst
    {
        #region Costanti
        public const String TableName = "PrioritaOrdini";
        public const String TableField_ID = "IDPrioritaOrdini";
        public const String TableField_Codice = "Codice";
        public const String TableField_Descrizione = "Descrizione";
        public const String TableField_TimeStampCol = "TimeStampCol";
        #endregion
        public PrioritaOrdiniConst()
        {
        }
    }

    /// <summary>
    /// Names for rows that pair a supplier with a store through TableField_IDFornitore and
    /// TableField_IDPV. The IDPV text is the same as in the destination, due date and payment link
    /// classes.
    /// </summary>
    public class FornPuntiVenditaConst
    {
        #region Costanti
        public const String TableName = "Fornitore_PuntoVendita";
        public const String ViewName = "viewFornitore_PuntoVendita";
        public const String TableField_ID = "IDPVForn";
        public const String TableField_IDFornitore = "IDFornitore";
        public const String TableField_IDPV = "IDPV";
        public const String TableField_GiorniConsegna = "GiorniConsegna";
        public const String TableField_DocAcqCostoAggPerc = "DocAcqCostoAggPerc";
        public const String TableField_DocAcqCostoAggVal = "DocAcqCostoAggVal";
        public const String TableField_DocAcqScontoPerc = "DocAcqScontoPerc";
        public const String TableField_DocAcqScontoVal = "DocAcqScontoVal";
        public const String TableField_DocAcqSpeseTrasportoPerc = "DocAcqSpeseTrasportoPerc";
        public const String TableField_DocAcqSpeseTrasportoVal = "DocAcqSpeseTrasportoVal";
        /// <summary>
        /// This constant and the Ordini_FTP constants below hold only column names. Any address,
        /// user or password values live in the database rows, not in this class.
        /// </summary>
        public const String TableField_Ordini_IndirizzoMail = "Ordini_IndirizzoMail";
        public const String TableField_FLOrdinePezzi = "FLOrdinePezzi";
        public const String TableField_CodTipoTrasmOrdine = "CodTipoTrasmOrdine";
        public const String TableField_Ordini_FTPCheckUploadSize = "Ordini_FTPCheckUploadSize";
        public const String TableField_Ordini_FTPNumRetry = "Ordini_FTPNumRetry";
        public const String TableField_Ordini_FTPOverwrite = "Ordini_FTPOverwrite";
        public const String TableField_Ordini_FTPPassive = "Ordini_FTPPassive";
        public const String TableField_Ordini_FTPServerAddress = "Ordini_FTPServerAddress";
        public const String TableField_Ordini_FTPServerRoot = "Ordini_FTPServerRoot";
        public const String TableField_Ordini_FTPUserName = "Ordini_FTPUserName";
        public const String TableField_Ordini_FTPUserPwd = "Ordini_FTPUserPwd";
        public const String TableField_Ordini_FTPTimeOut = "Ordini_FTPTimeOut";
        public const String TableField_CodIDMercato = "CodIDMercato";
        public const String TableField_TimeStampCol = "TimeStampCol";

        /// <summary>
        /// This group comes after TimeStampCol, apart from the columns above. The captions below
        /// label most of these columns, and also CodIDMercato from the first group.
        /// </summary>
        public const String TableField_CodForn = "CodForn";
        public const String TableField_DescrForn = "DescrForn";
        public const String TableField_CodPrioritaForn = "CodPrioritaForn";
        public const String TableField_CodPV = "CodPV";
        public const String TableField_DescrPV = "DescrPV";
        public const String TableField_OrdiniMF_PercCorrettiva = "OrdiniMF_PercCorrettiva";
        public const String TableField_DescrTipoTrasmOrdine = "DescrTipoTrasmOrdine";
        public const String TableField_CodTipoFileOrdini = "CodTipoFileOrdini";
        public const String TableField_PathFileOrdini = "PathFileOrdini";
        public const String TableField_FileOrdini = "FileOrdini";


        public const String CaptionField_CodForn = "Codice Fornitore";
        public const String CaptionField_DescrForn = "Descrizione Fornitore";
        public const String CaptionField_CodPrioritaForn = "Priorità Fornitore";
        public const String CaptionField_CodPV = "Codice Punto Vendita";
        public const String CaptionField_DescrPV = "Descrizione Punto Vendita";
        /// <summary>
        /// The DescrTipoTrasmOrdine column is shown under the header "Modalità Trasm. Ordine", so
        /// screens show different text than the column name.
        /// </summary>
        public const String CaptionField_DescrTipoTrasmOrdine = "Modalità Trasm. Ordine";
        public const String CaptionField_CodIDMercato = "Codice Mercato";
        public const String CaptionField_OrdiniMF_PercCorrettiva = "% Correzione Listini";
        #endregion
        public FornPuntiVenditaConst()
        {
        }
    }


    /// <summary>
    /// Names for item groups: a key, a code, a description and a TimeStampCol. Captions are given
    /// for the code and the description only.
    /// </summary>
    public class GruppiArticoliConst
    {
        #region Costanti
        public const String TableName = "GruppoArticoli";
        public const String TableField_ID = "IDGruppoArt";
        public const String TableField_Codice = "Codice";
        public const String TableField_Descrizione = "Descrizione";
        public const String TableField_TimeStampCol = "TimeStampCol";

        public const String CaptionField_Codice = "Codice";
        public const String CaptionField_Descrizione = "Descrizione";
        #endregion
        public GruppiArticoliConst()
        {
        }
    }

    /// <summary>
    /// Names for alternate item code types. The key text "IDArtTipoCodAlt" differs from
    /// ClientiFattConst.TableField_DocVendExport_IDArtTipoCodAlt, which adds a prefix, so the two
    /// constants are not the same text.
    /// </summary>
    public class ArtTipiCodiceAltConst
    {
        #region Costanti
        public const String TableName = "Articolo_TipiCodiceAlt";
        public const String ViewName = "viewArticolo_TipiCodiceAlt";
        public const String TableField_ID = "IDArtTipoCodAlt";
        public const String TableField_Codice = "Codice";
        public const String TableField_Descrizione = "Descrizione";
        public const String TableField_Nota = "Nota";
        public const String TableField_TimeStampCol = "TimeStampCol";
        /// <summary>
        /// NumArt is listed after TimeStampCol, and no caption constant is declared for it in this
        /// class.
        /// </summary>
        public const String TableField_NumArt = "NumArt";
        #endregion
        public ArtTipiCodiceAltConst()
        {
        }
    }
}
