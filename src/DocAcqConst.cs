/*
 * Names the table, view and columns of purchase document headers and lines, plus captions for a
 * line's lot columns. The two classes connect through IDDocAcqTestata, which is the header's
 * TableField_ID and a column of every line row. A line also carries IDDocAcqTestataRif and
 * NumRigaRif, the same pair of names with a Rif suffix. Because both classes are const strings, a
 * renamed column has to be changed here and in every assembly rebuilt against it.
 */
namespace Sydadex.Base {
    /// <summary>
    /// IDFornitore and IDFornitoreCeDi are two separate supplier columns. Each has its own Cod and
    /// Descr pair after TimeStampCol: CodForn with DescrForn, and CodFornCeDi with DescrFornCeDi.
    /// </summary>
    public class DocAcqTestateConst {
        public const string TableName = "DocAcqTestata";
        public const string ViewName = "viewDocAcqTestata";
        public const string TableField_ID = "IDDocAcqTestata";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDFornitore = "IDFornitore";
        public const string TableField_IDFornitoreCeDi = "IDFornitoreCeDi";
        public const string TableField_CodStato = "CodStato";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_Numero = "Numero";
        public const string TableField_Data = "Data";
        public const string TableField_DataMov = "DataMov";
        /// <summary>
        /// Subtotal adjustments for CostoAgg and Sconto are each stored as a Perc and a Val column.
        /// Transport charges add a third column, SpeseTrasportoIVA.
        /// </summary>
        public const string TableField_SubTotCostoAggPerc = "SubTotCostoAggPerc";
        public const string TableField_SubTotCostoAggVal = "SubTotCostoAggVal";
        public const string TableField_SubTotScontoPerc = "SubTotScontoPerc";
        public const string TableField_SubTotScontoVal = "SubTotScontoVal";
        public const string TableField_SpeseTrasportoVal = "SpeseTrasportoVal";
        public const string TableField_SpeseTrasportoPerc = "SpeseTrasportoPerc";
        public const string TableField_SpeseTrasportoIVA = "SpeseTrasportoIVA";
        public const string TableField_FLMultiForn = "FLMultiForn";
        public const string TableField_DataTrasmissione = "DataTrasmissione";
        public const string TableField_DecArrotondamento = "DecArrotondamento";
        public const string TableField_Nota = "Nota";
        public const string TableField_FLEmessaFattVend = "FLEmessaFattVend";
        public const string TableField_FLIsDocRif = "FLIsDocRif";
        public const string TableField_FLEsportato = "FLEsportato";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_CodForn = "CodForn";
        public const string TableField_CodFornCeDi = "CodFornCeDi";
        public const string TableField_DescrPV = "DescrPV";
        public const string TableField_DescrForn = "DescrForn";
        public const string TableField_DescrFornCeDi = "DescrFornCeDi";
        public const string TableField_CodIDMercato = "CodIDMercato";
        public const string TableField_DescrTipo = "DescrTipo";
        public const string TableField_DescrStato = "DescrStato";
        public const string TableField_Imponibile = "Imponibile";
        public const string TableField_Imposta = "Imposta";
        public const string TableField_Totale = "Totale";
        /// <summary>
        /// IDDocAcqTestataImport and IDDocRifatTestataImport are different columns from
        /// TableField_ID, and IDsDocRif is a separate column from the FLIsDocRif flag.
        /// </summary>
        public const string TableField_IDDocAcqTestataImport = "IDDocAcqTestataImport";
        public const string TableField_IDDocRifatTestataImport = "IDDocRifatTestataImport";
        public const string TableField_IDsDocRif = "IDsDocRif";
    }

    /// <summary>
    /// Lines declare no TableField_ID; IDDocAcqTestata and NumRiga are the first two columns. This
    /// class holds the only caption constants in the file, all for lot columns.
    /// </summary>
    public class DocAcqRigheConst {
        public const string TableName = "DocAcqRighe";
        public const string ViewName = "viewDocAcqRighe";
        public const string TableField_IDDocAcqTestata = "IDDocAcqTestata";
        public const string TableField_NumRiga = "NumRiga";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_IDArt = "IDArt";
        /// <summary>
        /// IDLotto is a single column, while Lotto, CodTipoLotto, FLConservazioneATMLotto,
        /// DataScadenzaLotto and CodBilanciaLotto are declared near the end. Those are the columns
        /// the captions label.
        /// </summary>
        public const string TableField_IDLotto = "IDLotto";
        public const string TableField_IDFornitore = "IDFornitore";
        public const string TableField_IDDeposito = "IDDeposito";
        public const string TableField_CodArt = "CodArt";
        public const string TableField_CodArtForn = "CodArtForn";
        public const string TableField_CodArtFornCeDi = "CodArtFornCeDi";
        public const string TableField_CodVendita = "CodVendita";
        public const string TableField_CodLetturaTerm = "CodLetturaTerm";
        public const string TableField_QtaConf = "QtaConf";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_DescrArtForn = "DescrArtForn";
        /// <summary>
        /// IDUnitaMisura and IDUnitaMisuraAcq each have a Sigla column further down. Only the Acq
        /// unit also has UnitaMisuraAcqFLImballo.
        /// </summary>
        public const string TableField_IDUnitaMisura = "IDUnitaMisura";
        public const string TableField_PezziCartone = "PezziCartone";
        public const string TableField_AliquotaIVA = "AliquotaIVA";
        public const string TableField_CodStatoArt = "CodStatoArt";
        public const string TableField_FLOrdinabile = "FLOrdinabile";
        public const string TableField_CodTipoListino = "CodTipoListino";
        /// <summary>
        /// Cost figures are spread over several columns: CostoNettoSconti with its Ivato variant,
        /// Costo, CostoUnitarioNettoSconti and CostoUnitarioUltimoAcq. None of these constants is
        /// built from another, so each use has to name the exact one it needs.
        /// </summary>
        public const string TableField_CostoNettoSconti = "CostoNettoSconti";
        public const string TableField_CostoAggVal = "CostoAggVal";
        public const string TableField_CostoAggPerc = "CostoAggPerc";
        /// <summary>
        /// Line discounts follow the header's Perc and Val pattern, with ScontoMerce as an
        /// additional column.
        /// </summary>
        public const string TableField_ScontoVal = "ScontoVal";
        public const string TableField_ScontoPerc = "ScontoPerc";
        public const string TableField_ScontoMerce = "ScontoMerce";
        public const string TableField_Costo = "Costo";
        public const string TableField_IDUnitaMisuraAcq = "IDUnitaMisuraAcq";
        public const string TableField_Quantita = "Quantita";
        public const string TableField_QtaMisura = "QtaMisura";
        public const string TableField_FLEsportato = "FLEsportato";
        public const string TableField_Nota = "Nota";
        public const string TableField_InfoExport = "InfoExport";
        public const string TableField_FLOrdDeposito = "FLOrdDeposito";
        public const string TableField_CodOmaggio = "CodOmaggio";
        /// <summary>
        /// The four DocAcqRif columns near the end reuse header column names (CodForn, CodTipo,
        /// Numero and Data) with that prefix.
        /// </summary>
        public const string TableField_IDDocAcqTestataRif = "IDDocAcqTestataRif";
        public const string TableField_NumRigaRif = "NumRigaRif";
        public const string TableField_IDsPrzListinoOrdineMF = "IDsPrzListinoOrdineMF";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_ImportoRiga = "ImportoRiga";
        public const string TableField_ImpostaRiga = "ImpostaRiga";
        public const string TableField_TotaleRiga = "TotaleRiga";
        public const string TableField_SiglaUnitaMisura = "SiglaUnitaMisura";
        public const string TableField_SiglaUnitaMisuraAcq = "SiglaUnitaMisuraAcq";
        public const string TableField_UnitaMisuraAcqFLImballo = "UnitaMisuraAcqFLImballo";
        public const string TableField_SelectionColumn = "SelectionCollumn";
        public const string TableField_CodTipoVendArt = "CodTipoVendArt";
        public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo";
        public const string TableField_CodForn = "CodForn";
        public const string TableField_DescrForn = "DescrForn";
        /// <summary>
        /// Six columns share the UltimoAcq suffix. They are separate from this line's own Quantita,
        /// Costo and CodForn columns.
        /// </summary>
        public const string TableField_DataUltimoAcq = "DataUltimoAcq";
        public const string TableField_QtaUltimoAcq = "QtaUltimoAcq";
        public const string TableField_ValUltimoAcq = "ValUltimoAcq";
        public const string TableField_CostoUnitarioUltimoAcq = "CostoUnitarioUltimoAcq";
        public const string TableField_CodFornUltimoAcq = "CodFornUltimoAcq";
        public const string TableField_DescrFornUltimoAcq = "DescrFornUltimoAcq";
        /// <summary>
        /// These code and description columns use the CodRepartoCassa spelling, matching
        /// PanieriArtArtConst rather than ArtDateScadenzaConst.
        /// </summary>
        public const string TableField_CodRepartoCassa = "CodRepartoCassa";
        public const string TableField_CodCategoria = "CodCategoria";
        public const string TableField_CodClasse = "CodClasse";
        public const string TableField_CodSottoClasse = "CodSottoClasse";
        public const string TableField_CodProduttore = "CodProduttore";
        public const string TableField_DescrCategoria = "DescrCategoria";
        public const string TableField_DescrClasse = "DescrClasse";
        public const string TableField_DescrSottoClasse = "DescrSottoClasse";
        public const string TableField_DescrRepartoCassa = "DescrRepartoCassa";
        public const string TableField_DescrProduttore = "DescrProduttore";
        /// <summary>
        /// Stock is declared twice, plain and with a Depositi suffix, each time as a QtaGiacenza
        /// and a QtaMisuraGiacenza column.
        /// </summary>
        public const string TableField_QtaGiacenza = "QtaGiacenza";
        public const string TableField_QtaMisuraGiacenza = "QtaMisuraGiacenza";
        public const string TableField_QtaGiacenzaDepositi = "QtaGiacenzaDepositi";
        public const string TableField_QtaMisuraGiacenzaDepositi = "QtaMisuraGiacenzaDepositi";
        /// <summary>
        /// The three label-print flags are separate columns. Only FLStampaEtichettaLotto has a
        /// caption.
        /// </summary>
        public const string TableField_FLStampaEtichettaScaffale = "FLStampaEtichettaScaffale";
        public const string TableField_FLStampaEtichettaProdotto = "FLStampaEtichettaProdotto";
        public const string TableField_FLStampaEtichettaLotto = "FLStampaEtichettaLotto";
        public const string TableField_FLEvidenziaDocAcq = "FLEvidenziaDocAcq";
        public const string TableField_CostoNettoScontiIvato = "CostoNettoScontiIvato";
        public const string TableField_DocAcqRifCodForn = "DocAcqRifCodForn";
        public const string TableField_DocAcqRifCodTipo = "DocAcqRifCodTipo";
        public const string TableField_DocAcqRifNumero = "DocAcqRifNumero";
        public const string TableField_DocAcqRifData = "DocAcqRifData";
        public const string TableField_NumRigaListino = "NumRigaListino";
        public const string TableField_CostoUnitarioNettoSconti = "CostoUnitarioNettoSconti";
        public const string TableField_Lotto = "Lotto";
        public const string TableField_CodTipoLotto = "CodTipoLotto";
        public const string TableField_FLConservazioneATMLotto = "FLConservazioneATMLotto";
        public const string TableField_DataScadenzaLotto = "DataScadenzaLotto";
        public const string TableField_CodBilanciaLotto = "CodBilanciaLotto";
        public const string TableField_Confezione = "Confezione";

        /// <summary>
        /// Caption keys match their column constants by suffix; for example, CaptionField_Lotto
        /// labels TableField_Lotto. The A.T.M. text is shown exactly as written.
        /// </summary>
        public const string CaptionField_Lotto = "Lotto";
        public const string CaptionField_CodTipoLotto = "Tipo Lotto";
        public const string CaptionField_FLConservazioneATMLotto = "A.T.M.";
        public const string CaptionField_DataScadenzaLotto = "Data Scadenza Lotto";
        public const string CaptionField_CodBilanciaLotto = "Cod. Bilancia Lotto";
        public const string CaptionField_FLStampaEtichettaLotto = "Etichetta Lotto";
    }
}
