/*
 * Holds the database object names, column names and Italian grid caption texts as public string
 * constants, one class per table, so other code can refer to them instead of typing literals. Most
 * classes first give a TableName and a ViewName, then TableField_ constants whose values are
 * column names, then CaptionField_ constants whose values are header text. No class has methods,
 * fields or instance state. The values are C# compile-time constants, so they are copied into
 * every assembly that references them, and a changed value reaches that code only after it is
 * rebuilt. Strings such as IDPV, Codice, Descrizione and TimeStampCol are repeated inside each
 * class rather than shared, so editing one copy leaves the others unchanged.
 */
namespace Sydadex.Base
{
    /// <summary>
    /// Column names and captions for component stock rows tied to a production warehouse; it is the
    /// only class here with no TableName or ViewName constant, so it names columns but no table or
    /// view to read them from.
    /// </summary>
    public class AssortimentoComponentiMagProdConst
    {
        #region TABLE FIELD

        /// <summary>
        /// IDCompDistintaBase and the two ID columns after it have no caption constants; only the
        /// code, description, unit and stock columns below get header text.
        /// </summary>
        public const string TableField_IDCompDistintaBase = "IDCompDistintaBase";
        public const string TableField_IDMagProd = "IDMagProd";
        public const string TableField_IDUnitaMisura = "IDUnitaMisura";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_SiglaUM = "SiglaUM";
        public const string TableField_QtaGiacenza = "QtaGiacenza";
        public const string TableField_ValGiacenza = "ValGiacenza";
        /// <summary>
        /// NewQtaGiacenza and DiffQtaGiacenza sit next to QtaGiacenza as two more quantity columns,
        /// and each of the three has its own caption.
        /// </summary>
        public const string TableField_NewQtaGiacenza = "NewQtaGiacenza";
        public const string TableField_DiffQtaGiacenza = "DiffQtaGiacenza";

        #endregion

        #region CAPTION FIELD BASE

        /// <summary>
        /// In this class every caption suffix matches a TableField_ suffix (SiglaUM to "U.M.",
        /// QtaGiacenza to "Q.tà Giacenza"), so a column found through TableField_X can take its
        /// header from CaptionField_X.
        /// </summary>
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_SiglaUM = "U.M.";
        /// <summary>
        /// Caption values contain accented letters such as the à in "Q.tà", so the source file must
        /// be saved in an encoding that keeps them, or the grid headers show the wrong characters.
        /// </summary>
        public const string CaptionField_QtaGiacenza = "Q.tà Giacenza";
        public const string CaptionField_ValGiacenza = "Val. Giacenza";
        public const string CaptionField_NewQtaGiacenza = "Nuova Q.tà Giacenza";
        public const string CaptionField_DiffQtaGiacenza = "Diff. Rettifica";

        #endregion
    }

    /// <summary>
    /// Production departments, stored in RepartoProduzione and read through viewRepartoProduzione,
    /// with an ID, an owning sales point ID, a code and a description.
    /// </summary>
    public class RepartiProdConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "RepartoProduzione";
        public const string ViewName = "viewRepartoProduzione";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDRepProd";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        /// <summary>
        /// Every class here that declares a TableName also declares TableField_TimeStampCol with
        /// this same value, and no class gives it a caption.
        /// </summary>
        public const string TableField_TimeStampCol = "TimeStampCol";
        /// <summary>
        /// CodPV and DescrPV come after TimeStampCol and, unlike IDPV, have captions; the
        /// department, operator and warehouse classes all use this same split of a sales point ID
        /// plus a captioned code and description.
        /// </summary>
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        /// <summary>
        /// Caption strings are separate per class: this class uses "Cod. PV", OperatoriProdConst
        /// uses "Cod.PV" and ArtPVHoReCaConst uses "Cod. P.V.", so changing one header changes none
        /// of the others.
        /// </summary>
        public const string CaptionField_CodPV = "Cod. PV";
        public const string CaptionField_DescrPV = "Descr. PV";

        #endregion
    }

    /// <summary>
    /// Production operators, with the same sales point columns as the department class plus an
    /// hourly cost and an active flag.
    /// </summary>
    public class OperatoriProdConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "OperatoreProduzione";
        public const string ViewName = "viewOperatoreProduzione";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDOperatoreProd";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_CostoOrario = "CostoOrario";
        /// <summary>
        /// The identifier is spelled FLattivo, but its value is FLAttivo, the same string
        /// ArtPVHoReCaConst exposes as TableField_FLAttivo; code uses the identifier, while any
        /// case-sensitive match on column names compares against the value.
        /// </summary>
        public const string TableField_FLattivo = "FLAttivo";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_CostoOrario = "Costo Orario";
        public const string CaptionField_FLattivo = "Attivo";
        public const string CaptionField_CodPV = "Cod.PV";
        public const string CaptionField_DescrPV = "Descr.PV";

        #endregion
    }

    /// <summary>
    /// Production warehouses, laid out exactly like RepartiProdConst but keyed by IDMagProd;
    /// AssortimentoComponentiMagProdConst holds its own separate copy of that same string.
    /// </summary>
    public class MagazziniProdConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "MagazzinoProduzione";
        public const string ViewName = "viewMagazzinoProduzione";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDMagProd";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_CodPV = "Cod. PV";
        public const string CaptionField_DescrPV = "Descr. PV";

        #endregion
    }

    /// <summary>
    /// Stock movements per sales point and article; the class declares no TableField_ID, so rows
    /// are described only by IDPV, IDArt, the movement type CodTipo, Data and the quantity and
    /// value columns.
    /// </summary>
    public class ArtPuntoVenditaMovimentiConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Articolo_PuntoVendita_Movimenti";
        public const string ViewName = "viewArticolo_PuntoVendita_Movimenti";

        #endregion

        #region TABLE FIELD

        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_Data = "Data";
        public const string TableField_Quantita = "Quantita";
        /// <summary>
        /// Each quantity column comes with a QtaMisura twin (Quantita with QtaMisura, QtaUscita
        /// with QtaMisuraUscita, QtaEntrata with QtaMisuraEntrata), and the twin is a separate
        /// column that has to be named on its own.
        /// </summary>
        public const string TableField_QtaMisura = "QtaMisura";
        public const string TableField_ValAcq = "ValAcq";
        public const string TableField_ValVend = "ValVend";

        /// <summary>
        /// The Off-suffixed columns repeat Quantita, QtaMisura and ValVend as a second set; none of
        /// the three has a caption constant.
        /// </summary>
        public const string TableField_QuantitaOff = "QuantitaOff";
        public const string TableField_QtaMisuraOff = "QtaMisuraOff";
        public const string TableField_ValVendOff = "ValVendOff";

        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";
        public const string TableField_CodTipoVendArt = "CodTipoVendArt";
        /// <summary>
        /// FLArtMovMisuraCorpo and CodTipoVendArt, together with the other code columns here, have
        /// no captions.
        /// </summary>
        public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";
        public const string TableField_DescrTipo = "DescrTipo";
        /// <summary>
        /// Identifier and value differ here: TableField_SiglaUM holds "SiglaUMVend", so indexing a
        /// row with ArtPuntoVenditaMovimentiConst.TableField_SiglaUM reads the column SiglaUMVend,
        /// and CaptionField_SiglaUM gives it the header "Unità Misura".
        /// </summary>
        public const string TableField_SiglaUM = "SiglaUMVend";
        public const string TableField_InfoDocRif = "InfoDocRif";

        public const string TableField_PrezzoAcq = "PrezzoAcq";
        public const string TableField_PrezzoVendMedio = "PrezzoVendMedio";

        /// <summary>
        /// QtaUscita and QtaEntrata and their QtaMisura twins have no caption constants, unlike
        /// Quantita and QtaMisura.
        /// </summary>
        public const string TableField_QtaUscita = "QtaUscita";
        public const string TableField_QtaMisuraUscita = "QtaMisuraUscita";

        public const string TableField_QtaEntrata = "QtaEntrata";
        public const string TableField_QtaMisuraEntrata = "QtaMisuraEntrata";

        #endregion

        #region CAPTION FIELD BASE

        /// <summary>
        /// Only ten columns have captions; the ID, code and flag columns such as IDArt, CodTipo and
        /// FLArtMovMisuraCorpo have none.
        /// </summary>
        public const string CaptionField_DescrTipo = "Tipo";
        public const string CaptionField_Data = "Data";
        public const string CaptionField_Quantita = "Quantità";
        public const string CaptionField_QtaMisura = "Quantità Misura";
        public const string CaptionField_ValAcq = "Val. Acq.";
        public const string CaptionField_ValVend = "Val. Vend.";
        public const string CaptionField_SiglaUM = "Unità Misura";
        public const string CaptionField_InfoDocRif = "Riferimenti Documento";
        public const string CaptionField_PrezzoAcq = "Prezzo Acquisto";
        public const string CaptionField_PrezzoVendMedio = "Prezzo Vend. Medio";

        #endregion
    }

    /// <summary>
    /// Hospitality settings for an article at one sales point, with their own ID column
    /// IDArtPVHoReCa next to IDPV and IDArt.
    /// </summary>
    public class ArtPVHoReCaConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Articolo_PuntoVendita_HoReCa";
        public const string ViewName = "viewArticolo_PuntoVendita_HoReCa";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDArtPVHoReCa";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_FLAttivo = "FLAttivo";
        public const string TableField_FLAbilitaGestGiacenze = "FLAbilitaGestGiacenze";
        /// <summary>
        /// FLTastoColoriPersonalizzati has no caption, although the two colour columns after it,
        /// TastoColoreSfondo and TastoColoreCarattere, do.
        /// </summary>
        public const string TableField_FLTastoColoriPersonalizzati = "FLTastoColoriPersonalizzati";
        public const string TableField_TastoColoreSfondo = "TastoColoreSfondo";
        public const string TableField_TastoColoreCarattere = "TastoColoreCarattere";
        /// <summary>
        /// The three favourites flags, for BAR, tables and palmari, each have a matching caption
        /// constant.
        /// </summary>
        public const string TableField_FLPreferitiBAR = "FLPreferitiBAR";
        public const string TableField_FLPreferitiTavoli = "FLPreferitiTavoli";
        public const string TableField_FLPreferitiPalmari = "FLPreferitiPalmari";
        public const string TableField_IDHoReCaReparto = "IDHoReCaReparto";
        /// <summary>
        /// There are two preparation centre columns, plain and with the 2 suffix; each has its own
        /// code column, description column and captions below, and the two sets are separate
        /// strings, so adding or renaming one does not affect the other.
        /// </summary>
        public const string TableField_IDHoReCaCentroPrep = "IDHoReCaCentroPrep";
        public const string TableField_IDHoReCaCentroPrep2 = "IDHoReCaCentroPrep2";
        public const string TableField_CodTipoCalcoloPrezzoArtCombinazione = "CodTipoCalcoloPrezzoArtCombinazione";
        public const string TableField_MaxGustiArtCombinazione = "MaxGustiArtCombinazione";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodArt = "CodArt";
        public const string TableField_CodStatoArt = "CodStatoArt";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";
        public const string TableField_HoReCaCodReparto = "HoReCaCodReparto";
        public const string TableField_HoReCaDescrReparto = "HoReCaDescrReparto";
        public const string TableField_HoReCaCodCentroPrep = "HoReCaCodCentroPrep";
        public const string TableField_HoReCaDescrCentroPrep = "HoReCaDescrCentroPrep";
        public const string TableField_HoReCaCodCentroPrep2 = "HoReCaCodCentroPrep2";
        public const string TableField_HoReCaDescrCentroPrep2 = "HoReCaDescrCentroPrep2";
        /// <summary>
        /// The identifier and the value both read DecrTipoCalcoloPrezzoArtCombinazione, and
        /// CaptionField_DecrTipoCalcoloPrezzoArtCombinazione uses the same spelling, so the caption
        /// suffix matches the field suffix.
        /// </summary>
        public const string TableField_DecrTipoCalcoloPrezzoArtCombinazione = "DecrTipoCalcoloPrezzoArtCombinazione";

        /// <summary>
        /// The cash department columns IDRepartoCassa, CodRepCassa and DescrRepCassa and
        /// CodStatoAssortimento have no caption constants.
        /// </summary>
        public const string TableField_IDRepartoCassa = "IDRepartoCassa";
        public const string TableField_CodRepCassa = "CodRepCassa";
        public const string TableField_DescrRepCassa = "DescrRepCassa";

        public const string TableField_CodStatoAssortimento = "CodStatoAssortimento";

        #endregion

        #region CAPTION FIELD BASE

        /// <summary>
        /// Captions cover the sales point, flags, departments, preparation centres, colours and
        /// combination settings; the ID columns, CodArt and CodStatoArt have none.
        /// </summary>
        public const string CaptionField_CodPV = "Cod. P.V.";
        public const string CaptionField_DescrPV = "Descr. P.V.";
        public const string CaptionField_FLAttivo = "Attivo";
        public const string CaptionField_FLAbilitaGestGiacenze = "Gest. Giacenze";
        public const string CaptionField_FLPreferitiBAR = "Preferiti BAR";
        public const string CaptionField_FLPreferitiTavoli = "Preferiti Tavoli";
        public const string CaptionField_FLPreferitiPalmari = "Preferiti Palmari";
        public const string CaptionField_HoReCaCodReparto = "Cod. Reparto";
        public const string CaptionField_HoReCaDescrReparto = "Descr. Reparto";
        public const string CaptionField_HoReCaCodCentroPrep = "Cod. Centro Prep.";
        public const string CaptionField_HoReCaDescrCentroPrep = "Descr. Centro Prep.";
        public const string CaptionField_HoReCaCodCentroPrep2 = "Cod. Centro Prep. 2";
        public const string CaptionField_HoReCaDescrCentroPrep2 = "Descr. Centro Prep. 2";
        public const string CaptionField_TastoColoreSfondo = "Colore Sfondo";
        public const string CaptionField_TastoColoreCarattere = "Colore Carattere";
        public const string CaptionField_DecrTipoCalcoloPrezzoArtCombinazione = "Calcolo Prezzo Combinazione";
        public const string CaptionField_MaxGustiArtCombinazione = "Max Gusti Combinazione";

        #endregion
    }

    /// <summary>
    /// Component lines of an article: each row holds IDPV, IDArt and a line number NumRiga, plus
    /// CodTipoEntitaAnag and IDEntitaAnag for a generic entity, and CodSottoMenu is the only other
    /// column before TimeStampCol.
    /// </summary>
    public class ArtPVHoReCaArtCompostoConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Articolo_PuntoVendita_HoReCaArtComposto";
        public const string ViewName = "viewArticolo_PuntoVendita_HoReCaArtComposto";

        #endregion

        #region TABLE FIELD

        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_NumRiga = "NumRiga";
        public const string TableField_CodTipoEntitaAnag = "CodTipoEntitaAnag";
        public const string TableField_IDEntitaAnag = "IDEntitaAnag";
        public const string TableField_CodSottoMenu = "CodSottoMenu";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_DescrTipoEntitaAnag = "DescrTipoEntitaAnag";
        /// <summary>
        /// The class lists both CodArtPadre and CodArt, so a row can carry two article codes; only
        /// CodArt and DescrArt get captions.
        /// </summary>
        public const string TableField_CodArtPadre = "CodArtPadre";
        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";
        public const string TableField_CodVariante = "CodVariante";
        public const string TableField_CodPV = "CodPV";

        #endregion

        #region CAPTION FIELD BASE

        /// <summary>
        /// This class uses "Cod. Art." and "Descr. Art." as headers, while CouponArtsConst labels
        /// its CodArt and DescrArt columns "Codice" and "Descrizione".
        /// </summary>
        public const string CaptionField_CodArt = "Cod. Art.";
        public const string CaptionField_DescrArt = "Descr. Art.";

        #endregion
    }

    /// <summary>
    /// Stock counters per article and sales point, with their own ID column IDArtPVContatori; the
    /// class has no CaptionField_ constants at all.
    /// </summary>
    public class ArtPuntoVenditaContatoriConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Articolo_PuntoVendita_Contatori";
        public const string ViewName = "viewArticolo_PuntoVendita_Contatori";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDArtPVContatori";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDArt = "IDArt";
        /// <summary>
        /// The counter columns come in Qta, QtaMisura and Val triples for four stages:
        /// GiacenzaIniziale, Acquistato, Venduto and Giacenza.
        /// </summary>
        public const string TableField_QtaGiacenzaIniziale = "QtaGiacenzaIniziale";
        public const string TableField_QtaMisuraGiacenzaIniziale = "QtaMisuraGiacenzaIniziale";
        public const string TableField_ValGiacenzaIniziale = "ValGiacenzaIniziale";
        public const string TableField_QtaAcquistato = "QtaAcquistato";
        public const string TableField_QtaMisuraAcquistato = "QtaMisuraAcquistato";
        public const string TableField_ValAcquistato = "ValAcquistato";
        public const string TableField_QtaVenduto = "QtaVenduto";
        public const string TableField_QtaMisuraVenduto = "QtaMisuraVenduto";
        public const string TableField_ValVenduto = "ValVenduto";
        public const string TableField_QtaGiacenza = "QtaGiacenza";
        public const string TableField_QtaMisuraGiacenza = "QtaMisuraGiacenza";
        public const string TableField_ValGiacenza = "ValGiacenza";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";
        /// <summary>
        /// The reserved quantity has a pair with no Val column, unlike the triples above, and its
        /// first value is spelled QuantitaImpegnata, not QtaImpegnata.
        /// </summary>
        public const string TableField_QuantitaImpegnata = "QuantitaImpegnata";
        public const string TableField_QtaMisuraImpegnata = "QtaMisuraImpegnata";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";
        /// <summary>
        /// FLMagEsterno and FLDeposito are two flag columns listed after the sales point code and
        /// description.
        /// </summary>
        public const string TableField_FLMagEsterno = "FLMagEsterno";
        public const string TableField_FLDeposito = "FLDeposito";

        #endregion
    }

    /// <summary>
    /// Article lot history, identified by IDLotto and tied to a document through CodTipoDoc and
    /// IDDoc, with lot code, dates, a scale code, a conservation flag and a note.
    /// </summary>
    public class ArtStoricoLottiConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Articolo_StoricoLotti";
        public const string ViewName = "viewArticolo_StoricoLotti";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDLotto";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_CodTipoDoc = "CodTipoDoc";
        public const string TableField_IDDoc = "IDDoc";
        public const string TableField_Codice = "Codice";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_Data = "Data";
        public const string TableField_DataScadenza = "DataScadenza";
        public const string TableField_CodBilancia = "CodBilancia";
        /// <summary>
        /// This flag is captioned "A.T.M.", and the caption and field share the suffix
        /// FLConservazioneATM.
        /// </summary>
        public const string TableField_FLConservazioneATM = "FLConservazioneATM";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";
        public const string TableField_DescrTipo = "DescrTipo";
        public const string TableField_Descrizione = "Descrizione";

        /// <summary>
        /// The Doc-prefixed columns give the linked document's two sales point codes, supplier,
        /// document type, production department, warehouse and operator codes, date and number;
        /// among them only InfoDocAcq has a caption.
        /// </summary>
        public const string TableField_InfoDocAcq = "InfoDocAcq";
        public const string TableField_DocCodPV = "DocCodPV";
        public const string TableField_DocCodPV2 = "DocCodPV2";
        public const string TableField_DocCodForn = "DocCodForn";
        public const string TableField_DocCodTipoDocAcq = "DocCodTipoDocAcq";
        public const string TableField_DocCodRepartoProd = "DocCodRepartoProd";
        public const string TableField_DocCodMagazzinoProd = "DocCodMagazzinoProd";
        public const string TableField_DocCodOperatoreProd = "DocCodOperatoreProd";
        public const string TableField_DocData = "DocData";
        public const string TableField_DocNumero = "DocNumero";

        /// <summary>
        /// The three lot quantity columns, inbound, outbound and on hand, each have a caption of
        /// the form "Q.tà ...".
        /// </summary>
        public const string TableField_QtaEntrata = "QtaEntrata";
        public const string TableField_QtaUscita = "QtaUscita";
        public const string TableField_QtaGiacenza = "QtaGiacenza";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_CodArt = "Cod. Art.";
        public const string CaptionField_DescrArt = "Descr. Art.";
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_FLConservazioneATM = "A.T.M.";
        public const string CaptionField_Data = "Data";
        public const string CaptionField_DataScadenza = "Data Scadenza";
        public const string CaptionField_CodBilancia = "Cod. Bilancia";
        public const string CaptionField_DescrTipo = "Tipo";

        public const string CaptionField_InfoDocAcq = "Info. Doc. Acq.";
        public const string CaptionField_QtaEntrata = "Q.tà Entrata";
        public const string CaptionField_QtaUscita = "Q.tà Uscita";
        public const string CaptionField_QtaGiacenza = "Q.tà Giacenza";

        #endregion
    }
    
    /// <summary>
    /// Offer headers; the value of TableField_ID, "IDOffertaTestata", is the same string that
    /// OfferteDettaglioConst declares as TableField_IDOffertaTestata.
    /// </summary>
    public class OfferteTestataConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "OffertaTestata";
        public const string ViewName = "viewOffertaTestata";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDOffertaTestata";
        /// <summary>
        /// Several ID columns here have code or description columns further down: IDClusterPrezzi
        /// with DescrClusterPrezzi, IDRaccoltaFid and IDCategoriaTessFid each with a Descr and a
        /// Cod column, IDTipoOfferta with CodTipoOfferta, and IDPromo with CodPromozione, whose
        /// suffix differs.
        /// </summary>
        public const string TableField_IDClusterPrezzi = "IDClusterPrezzi";
        public const string TableField_IDPVAttivazione = "IDPVAttivazione";
        public const string TableField_Codice = "Codice";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_IDCategoriaTessFid = "IDCategoriaTessFid";
        public const string TableField_IDRaccoltaFid = "IDRaccoltaFid";
        public const string TableField_DataInizio = "DataInizio";
        public const string TableField_DataFine = "DataFine";
        public const string TableField_CodGGAttivazione = "CodGGAttivazione";
        public const string TableField_IDTipoOfferta = "IDTipoOfferta";
        public const string TableField_IDPromo = "IDPromo";
        /// <summary>
        /// DataStampaAnticipataEtichette, CodGGAttivazione and IDPVAttivazione have no caption
        /// constants.
        /// </summary>
        public const string TableField_DataStampaAnticipataEtichette = "DataStampaAnticipataEtichette";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_DescrStato = "DescrStato";
        public const string TableField_DescrClusterPrezzi = "DescrClusterPrezzi";
        public const string TableField_DescrRaccoltaFid = "DescrRaccoltaFid";
        public const string TableField_DescrCategoriaTessFid = "DescrCategoriaTessFid";
        public const string TableField_CodRaccoltaFid = "CodRaccoltaFid";
        public const string TableField_CodCategoriaTessFid = "CodCategoriaTessFid";
        public const string TableField_CodTipoOfferta = "CodTipoOfferta";
        public const string TableField_CodPromozione = "CodPromozione";

        #endregion

        #region CAPTION FIELD BASE

        /// <summary>
        /// For state, cluster, collection and card category the captions go to the description
        /// columns, not the ID or code columns; offer type and promotion have no caption.
        /// </summary>
        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_DescrStato = "Stato";
        public const string CaptionField_DescrClusterPrezzi = "Cluster";
        public const string CaptionField_DescrRaccoltaFid = "Raccolta Fid.";
        public const string CaptionField_DescrCategoriaTessFid = "Categoria Tessere";
        public const string CaptionField_DataInizio = "Inizio";
        public const string CaptionField_DataFine = "Fine";
        public const string CaptionField_Nota = "Nota";
        #endregion
    }
    
    /// <summary>
    /// Offer detail lines, each with its own ID column and a header ID column, plus a type, a
    /// state, a generic entity (CodTipoEntitaAnag and IDEntitaAnag, as in
    /// ArtPVHoReCaArtCompostoConst), dates, a price and activation settings.
    /// </summary>
    public class OfferteDettaglioConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "OffertaDettaglio";
        public const string ViewName = "viewOffertaDettaglio";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDOffertaDettaglio";
        public const string TableField_IDOffertaTestata = "IDOffertaTestata";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_CodTipoEntitaAnag = "CodTipoEntitaAnag";
        public const string TableField_IDEntitaAnag = "IDEntitaAnag";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_DataInizio = "DataInizio";
        public const string TableField_DataFine = "DataFine";
        public const string TableField_PrezzoVend = "PrezzoVend";
        /// <summary>
        /// CodTipoValAtt is the activation type code, and its description column DescrTipoValAtt is
        /// declared further down.
        /// </summary>
        public const string TableField_CodTipoValAtt = "CodTipoValAtt";
        public const string TableField_ValAtt = "ValAtt";
        public const string TableField_ValAttStep = "ValAttStep";
        public const string TableField_ValRicompensa = "ValRicompensa";
        public const string TableField_SogliaSubtotale = "SogliaSubtotale";
        public const string TableField_SogliaAtt = "SogliaAtt";
        public const string TableField_CodOffertaCassa = "CodOffertaCassa";
        public const string TableField_CodiceMIX = "CodiceMIX";

        /// <summary>
        /// ValAtt2 to ValAtt4 and ValRicompensa2 to ValRicompensa4 extend ValAtt and ValRicompensa
        /// to four numbered pairs; only the unnumbered pair has captions, and ValAttStep has no
        /// numbered versions.
        /// </summary>
        public const string TableField_ValAtt2 = "ValAtt2";
        public const string TableField_ValRicompensa2 = "ValRicompensa2";
        public const string TableField_ValAtt3 = "ValAtt3";
        public const string TableField_ValRicompensa3 = "ValRicompensa3";
        public const string TableField_ValAtt4 = "ValAtt4";
        public const string TableField_ValRicompensa4 = "ValRicompensa4";

        /// <summary>
        /// The four calculation and exclusion flags have no caption constants.
        /// </summary>
        public const string TableField_FLCalcolaValOffSuNetto = "FLCalcolaValOffSuNetto";
        public const string TableField_FLEscludiArtConSconto = "FLEscludiArtConSconto";
        public const string TableField_FLEscludiRepCassaConSconto = "FLEscludiRepCassaConSconto";
        public const string TableField_FLEscludiArtNonScontabili = "FLEscludiArtNonScontabili";

        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";

        /// <summary>
        /// IDArtCodCassa, IDArt, IDGruppoArt and IDRepartoCassa are four separate ID columns listed
        /// together after TimeStampCol.
        /// </summary>
        public const string TableField_IDArtCodCassa = "IDArtCodCassa";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_IDGruppoArt = "IDGruppoArt";
        public const string TableField_IDRepartoCassa = "IDRepartoCassa";

        public const string TableField_Codice = "Codice";

        public const string TableField_CodArtForn = "CodArtForn";

        public const string TableField_CodiceCassa = "CodiceCassa";

        public const string TableField_DescrTipo = "DescrTipo";
        public const string TableField_DescrStato = "DescrStato";
        public const string TableField_DescrEntitaAnag = "DescrEntitaAnag";
        public const string TableField_DescrTipoValAtt = "DescrTipoValAtt";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_DataInizio = "Inizio";
        public const string CaptionField_DataFine = "Fine";
        /// <summary>
        /// The offer price column is captioned "Prezzo Vend. Off.", and it is the only price column
        /// in this class.
        /// </summary>
        public const string CaptionField_PrezzoVend = "Prezzo Vend. Off.";
        public const string CaptionField_ValAtt = "Valore Attivazione";
        public const string CaptionField_ValAttStep = "Valore Ripetizione";
        public const string CaptionField_ValRicompensa = "Valore Ricompensa";


        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_CodArtForn = "Codice Art. Forn.";
        public const string CaptionField_CodiceCassa = "Codice Cassa";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_DescrTipo = "Tipo";
        /// <summary>
        /// CaptionField_CodiceMix differs in letter case from TableField_CodiceMIX; C# identifiers
        /// are case-sensitive, so the two suffixes are not equal strings.
        /// </summary>
        public const string CaptionField_CodiceMix = "Mix";
        public const string CaptionField_DescrStato = "Stato";
        public const string CaptionField_DescrEntitaAnag = "Entità Anagrafica";
        /// <summary>
        /// The suffix DescrTipoVallAtt does not equal the field suffix DescrTipoValAtt, so any code
        /// that pairs captions with fields by suffix would not link these two.
        /// </summary>
        public const string CaptionField_DescrTipoVallAtt = "Tipo Attivazione";
        public const string CaptionField_SogliaSubtotale = "Soglia Subtotale";
        /// <summary>
        /// No TableField_ constant has the suffix SogliaAttivazione; the closest column name in
        /// this class is SogliaAtt, while CaptionField_SogliaSubtotale does match
        /// TableField_SogliaSubtotale.
        /// </summary>
        public const string CaptionField_SogliaAttivazione = "Soglia Attivazione";

        #endregion
    }

    /// <summary>
    /// Receipt coupons: the table has a general part (code, type, state, descriptions, activating
    /// sales point, register offer code), an issue part with the Emissione_ prefix, a redemption
    /// part with the Redenzione_ prefix and a benefit part with the Beneficio_ prefix.
    /// </summary>
    public class CouponsConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Coupon";
        public const string ViewName = "viewCoupon";

        #endregion

        #region TABLE FIELD

        public const string TableField_ID = "IDCoupon";
        public const string TableField_Codice = "Codice";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_DescrBreve = "DescrBreve";
        public const string TableField_IDPVAttivazione = "IDPVAttivazione";
        public const string TableField_CodOffertaCassa = "CodOffertaCassa";
        /// <summary>
        /// PrioritaCasse, GGValidita, NumStampare, FLAccorpaScatti and NumArtScontrino exist only
        /// with the Emissione_ prefix and have no Redenzione_ versions.
        /// </summary>
        public const string TableField_Emissione_PrioritaCasse = "Emissione_PrioritaCasse";
        public const string TableField_Emissione_GGValidita = "Emissione_GGValidita";

        /// <summary>
        /// MaxScatti and MaxVal are declared for both phases, and redemption also has MinVal, which
        /// has no issue version.
        /// </summary>
        public const string TableField_Emissione_MaxScatti = "Emissione_MaxScatti";
        public const string TableField_Emissione_MaxVal = "Emissione_MaxVal";
        public const string TableField_Emissione_NumStampare = "Emissione_NumStampare";

        public const string TableField_Emissione_FLAccorpaScatti = "Emissione_FLAccorpaScatti";
        public const string TableField_Emissione_FLSoloPLUScontSubTot = "Emissione_FLSoloPLUScontSubTot";
        public const string TableField_Emissione_FLAbilita = "Emissione_FLAbilita";

        public const string TableField_Emissione_GGSettimana = "Emissione_GGSettimana";
        public const string TableField_Emissione_DataInizio = "Emissione_DataInizio";
        public const string TableField_Emissione_DataFine = "Emissione_DataFine";
        public const string TableField_Emissione_OraInizio = "Emissione_OraInizio";
        public const string TableField_Emissione_OraFine = "Emissione_OraFine";
        public const string TableField_Emissione_NumArtScontrino = "Emissione_NumArtScontrino";
        public const string TableField_Emissione_FLEscludiArtConSconto = "Emissione_FLEscludiArtConSconto";
        public const string TableField_Emissione_FLEscludiRepCassaConSconto = "Emissione_FLEscludiRepCassaConSconto";

        /// <summary>
        /// The redemption block repeats the issue block's day, date, time, FLSoloPLUScontSubTot,
        /// FLAbilita and the two exclusion flags under the Redenzione_ prefix, and adds CodTipo and
        /// CodRifContabCassa.
        /// </summary>
        public const string TableField_Redenzione_MaxScatti = "Redenzione_MaxScatti";
        public const string TableField_Redenzione_MaxVal = "Redenzione_MaxVal";
        public const string TableField_Redenzione_MinVal = "Redenzione_MinVal";

        public const string TableField_Redenzione_FLSoloPLUScontSubTot = "Redenzione_FLSoloPLUScontSubTot";
        public const string TableField_Redenzione_FLAbilita = "Redenzione_FLAbilita";

        public const string TableField_Redenzione_GGSettimana = "Redenzione_GGSettimana";
        public const string TableField_Redenzione_DataInizio = "Redenzione_DataInizio";
        public const string TableField_Redenzione_DataFine = "Redenzione_DataFine";
        public const string TableField_Redenzione_OraInizio = "Redenzione_OraInizio";
        public const string TableField_Redenzione_OraFine = "Redenzione_OraFine";
        public const string TableField_Redenzione_CodTipo = "Redenzione_CodTipo";
        public const string TableField_Redenzione_CodRifContabCassa = "Redenzione_CodRifContabCassa";
        public const string TableField_Redenzione_FLEscludiArtConSconto = "Redenzione_FLEscludiArtConSconto";
        public const string TableField_Redenzione_FLEscludiRepCassaConSconto = "Redenzione_FLEscludiRepCassaConSconto";

        /// <summary>
        /// The benefit amount type and the calculation type are code columns, and their description
        /// columns Beneficio_DescrTipoImportoCalcolo and Beneficio_DescrTipoCalcolo come after
        /// TimeStampCol.
        /// </summary>
        public const string TableField_Beneficio_CodTipoImportoCalcolo = "Beneficio_CodTipoImportoCalcolo";

        public const string TableField_Beneficio_CodTipoCalcolo = "Beneficio_CodTipoCalcolo";

        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_DescrTipo = "DescrTipo";
        public const string TableField_DescrStato = "DescrStato";
        /// <summary>
        /// Redenzione_DescrTipo is the description for Redenzione_CodTipo and is separate from
        /// DescrTipo, which goes with the coupon's own CodTipo.
        /// </summary>
        public const string TableField_Redenzione_DescrTipo = "Redenzione_DescrTipo";
        public const string TableField_Beneficio_DescrTipoImportoCalcolo = "Beneficio_DescrTipoImportoCalcolo";
        public const string TableField_Beneficio_DescrTipoCalcolo = "Beneficio_DescrTipoCalcolo";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_DescrTipo = "Tipo";
        public const string CaptionField_DescrStato = "Stato";
        public const string CaptionField_Descrizione = "Descrizione";
        /// <summary>
        /// Caption identifiers drop the Emissione_ and Redenzione_ prefixes, so there is one
        /// caption string each for FLAbilita, DataInizio, DataFine, OraInizio and OraFine, even
        /// though each of these columns exists in both phases.
        /// </summary>
        public const string CaptionField_FLAbilita = "Abilitato";
        /// <summary>
        /// GGValidita exists only as Emissione_GGValidita, so this caption has a single matching
        /// column.
        /// </summary>
        public const string CaptionField_GGValidita = "GG Validità";
        public const string CaptionField_DataInizio = "Data Inizio";
        public const string CaptionField_DataFine = "Data Fine";
        public const string CaptionField_OraInizio = "Ora Inizio";
        public const string CaptionField_OraFine = "Ora Fine";
        /// <summary>
        /// The benefit captions keep the Beneficio_ prefix in their identifiers, unlike the phase
        /// captions above.
        /// </summary>
        public const string CaptionField_Beneficio_DescrTipoImportoCalcolo = "Tipo Importo";
        public const string CaptionField_Beneficio_DescrTipoCalcolo = "Tipo Calcolo";

        #endregion
    }

    /// <summary>
    /// Receipt message lines for a coupon: each row holds IDCoupon and a line number NumRiga with a
    /// text, a style code and an alignment code, and only the text and the two description columns
    /// have captions.
    /// </summary>
    public class CouponMsgScontrinoConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Coupon_MsgScontrino";
        public const string ViewName = "viewCoupon_MsgScontrino";

        #endregion

        #region TABLE FIELD

        /// <summary>
        /// This class and the next three each declare TableField_IDCoupon with the same value as
        /// CouponsConst.TableField_ID, and each adds CodCoupon as a separate column after
        /// TimeStampCol.
        /// </summary>
        public const string TableField_IDCoupon = "IDCoupon";
        public const string TableField_NumRiga = "NumRiga";
        public const string TableField_Testo = "Testo";
        public const string TableField_CodStile = "CodStile";
        public const string TableField_CodAllinea = "CodAllinea";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodCoupon = "CodCoupon";
        public const string TableField_DescrStile = "DescrStile";
        public const string TableField_DescrAllinea = "DescrAllinea";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Testo = "Testo";
        public const string CaptionField_DescrStile = "Stile";
        public const string CaptionField_DescrAllinea = "Allinea";

        #endregion
    }

    /// <summary>
    /// Spending thresholds for a coupon, with a type code, a line number, a value and a required
    /// flag on each row; only Valore, DescrTipo and FLObbligatorio have captions.
    /// </summary>
    public class CouponSoglieSpesaConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Coupon_SoglieSpesa";
        public const string ViewName = "viewCoupon_SoglieSpesa";

        #endregion

        #region TABLE FIELD

        public const string TableField_IDCoupon = "IDCoupon";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_NumRiga = "NumRiga";
        public const string TableField_Valore = "Valore";
        public const string TableField_FLObbligatorio = "FLObbligatorio";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodCoupon = "CodCoupon";
        public const string TableField_DescrTipo = "DescrTipo";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Valore = "Valore";
        public const string CaptionField_DescrTipo = "Tipo";
        public const string CaptionField_FLObbligatorio = "Obbligatorio";

        #endregion
    }

    /// <summary>
    /// Benefit values for a coupon, one Valore per NumRiga; the table and view names read
    /// Coupon_BeneficioVal, with the words in a different order from the class name.
    /// </summary>
    public class CouponValoriBeneficioConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Coupon_BeneficioVal";
        public const string ViewName = "viewCoupon_BeneficioVal";

        #endregion

        #region TABLE FIELD

        public const string TableField_IDCoupon = "IDCoupon";
        public const string TableField_NumRiga = "NumRiga";
        public const string TableField_Valore = "Valore";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodCoupon = "CodCoupon";

        #endregion

        #region CAPTION FIELD BASE

        public const string CaptionField_Valore = "Valore";

        #endregion
    }

    /// <summary>
    /// Articles linked to a coupon, each row with a type code, IDArt, a line number, quantity and
    /// value thresholds and a required flag.
    /// </summary>
    public class CouponArtsConst
    {
        #region TABLE - VIEW NAME

        public const string TableName = "Coupon_Articoli";
        public const string ViewName = "viewCoupon_Articoli";

        #endregion

        #region TABLE FIELD

        public const string TableField_IDCoupon = "IDCoupon";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_NumRiga = "NumRiga";
        public const string TableField_SogliaQta = "SogliaQta";
        public const string TableField_SogliaVal = "SogliaVal";
        public const string TableField_FLObbligatorio = "FLObbligatorio";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string TableField_CodCoupon = "CodCoupon";
        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";

        #endregion

        #region CAPTION FIELD BASE

        /// <summary>
        /// Here the article code and description are captioned plain "Codice" and "Descrizione",
        /// while ArtStoricoLottiConst and ArtPVHoReCaArtCompostoConst use "Cod. Art." and "Descr.
        /// Art." for the same column names.
        /// </summary>
        public const string CaptionField_CodArt = "Codice";
        public const string CaptionField_DescrArt = "Descrizione";
        public const string CaptionField_SogliaQta = "Soglia Q.tà";
        public const string CaptionField_SogliaVal = "Soglia Val.";
        public const string CaptionField_FLObbligatorio = "Obbligatorio";

        #endregion
    }
}
