/*
 * Gives the article table, its view and each article column a string constant, so every name is
 * spelled once here and referred to by identifier elsewhere. Every member is a public const, so
 * the compiler copies the literal into each caller when it builds. A changed value reaches another
 * assembly only after that assembly is rebuilt. The values are column names and the identifiers
 * are not, so renaming a member changes no query, while editing a string changes which column
 * every caller reads.
 */
namespace Sydadex.Base
{
  /// <summary>
  /// The class has no methods and no instance state; callers reach its constants through the class
  /// name, as in ArticoliConst.TableField_Codice.
  /// </summary>
  public class ArticoliConst
  {
    /// <summary>
    /// ViewName is TableName with "view" in front, and every class in this folder follows the same
    /// pattern, so the view for "Articolo" is "viewArticolo".
    /// </summary>
    public const string TableName = "Articolo";
    public const string ViewName = "viewArticolo";
    /// <summary>
    /// Several other classes here carry this same "IDArt" string as their TableField_IDArt, among
    /// them ArtCodiciCassaConst, ArtPrezziVendClusterConst, ArticoliFornConst, ArtDistinteBaseConst
    /// and ArtDiBaVendConst.
    /// </summary>
    public const string TableField_ID = "IDArt";
    /// <summary>
    /// CodStato, CodStatoAssortimento and DescrStato further down are three separate columns even
    /// though their names overlap.
    /// </summary>
    public const string TableField_CodStato = "CodStato";
    public const string TableField_Codice = "Codice";
    public const string TableField_Descrizione = "Descrizione";
    public const string TableField_DescrBreve = "DescrBreve";
    /// <summary>
    /// The ID column ends in "GruppoArt", while its code and description counterparts further down
    /// end in "GruppoArticoli", so searching on one suffix misses the others.
    /// </summary>
    public const string TableField_IDGruppoArt = "IDGruppoArt";
    /// <summary>
    /// IDCategoria, IDClasse and IDSottoClasse each have a Cod and a Descr constant further down
    /// with the same suffix, for example IDCategoria, CodCategoria and DescrCategoria.
    /// </summary>
    public const string TableField_IDCategoria = "IDCategoria";
    public const string TableField_IDClasse = "IDClasse";
    public const string TableField_IDSottoClasse = "IDSottoClasse";
    /// <summary>
    /// IDAliquotaIVA pairs with CodAliquotaIVA and with AliquotaIVA lower down. The last has no
    /// prefix at all, so it is a different column from this ID.
    /// </summary>
    public const string TableField_IDAliquotaIVA = "IDAliquotaIVA";
    /// <summary>
    /// The Conf and Acq units are kept apart, each with its own ID, Cod and plain constant. Only
    /// the Conf one also has a Ref constant and a CoefConv Ref constant.
    /// </summary>
    public const string TableField_IDUnitaMisuraConf = "IDUnitaMisuraConf";
    public const string TableField_IDUnitaMisuraAcq = "IDUnitaMisuraAcq";
    public const string TableField_FLEvidenziaDocAcq = "FLEvidenziaDocAcq";
    public const string TableField_PezziImballo = "PezziImballo";
    public const string TableField_IDRepartoCassa = "IDRepartoCassa";
    public const string TableField_IDRepProd = "IDRepProd";
    public const string TableField_IDProduttore = "IDProduttore";
    public const string TableField_IDProvenienza = "IDProvenienza";
    public const string TableField_IDComposizione = "IDComposizione";
    public const string TableField_Nota = "Nota";
    public const string TableField_QtaConf = "QtaConf";
    public const string TableField_CodTipoVendArt = "CodTipoVendArt";
    public const string TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo";
    public const string TableField_PathImmagine = "PathImmagine";
    public const string TableField_FLImgToEComm = "FLImgToEComm";
    /// <summary>
    /// The two DescrEtichettaRiga constants are numbered 1 and 2 and have no unsuffixed form, so a
    /// name built as "DescrEtichettaRiga" + n is valid only for n = 1 or 2.
    /// </summary>
    public const string TableField_DescrEtichettaRiga1 = "DescrEtichettaRiga1";
    public const string TableField_DescrEtichettaRiga2 = "DescrEtichettaRiga2";
    /// <summary>
    /// Layout IDs come in Standard, Offerta and Prodotto forms. NumEtichette counts exist only for
    /// Standard and Offerta. The Stampare constants below are separate columns from all of these.
    /// </summary>
    public const string TableField_IDLayoutEtichettaStandard = "IDLayoutEtichettaStandard";
    public const string TableField_IDLayoutEtichettaOfferta = "IDLayoutEtichettaOfferta";
    public const string TableField_IDLayoutEtichettaProdotto = "IDLayoutEtichettaProdotto";
    public const string TableField_NumEtichetteStandard = "NumEtichetteStandard";
    public const string TableField_NumEtichetteOfferta = "NumEtichetteOfferta";
    public const string TableField_OrdEtichetteFlussoTerm = "OrdEtichetteFlussoTerm";
    public const string TableField_IDLayoutEtichettaStampare = "IDLayoutEtichettaStampare";
    public const string TableField_NumEtichetteStampare = "NumEtichetteStampare";
    public const string TableField_IDLayoutEtichettaProdottoStampare = "IDLayoutEtichettaProdottoStampare";
    public const string TableField_NumEtichetteProdottoStampare = "NumEtichetteProdottoStampare";
    /// <summary>
    /// The eight OpzioniVendita_ constants sit together, and the prefix is part of each column
    /// string, for example "OpzioniVendita_Scontabile". It is not a separate table or schema name.
    /// </summary>
    public const string TableField_OpzioniVendita_CodImpostaPrezzo = "OpzioniVendita_CodImpostaPrezzo";
    public const string TableField_OpzioniVendita_CodImpostaQuantita = "OpzioniVendita_CodImpostaQuantita";
    public const string TableField_OpzioniVendita_ResoConsentito = "OpzioniVendita_ResoConsentito";
    public const string TableField_OpzioniVendita_ScontiSubtotale = "OpzioniVendita_ScontiSubtotale";
    public const string TableField_OpzioniVendita_Scontabile = "OpzioniVendita_Scontabile";
    public const string TableField_OpzioniVendita_ObbligoCodiceAccessorio = "OpzioniVendita_ObbligoCodiceAccessorio";
    public const string TableField_OpzioniVendita_FinalizzaScontrino = "OpzioniVendita_FinalizzaScontrino";
    public const string TableField_OpzioniVendita_EseguiScript = "OpzioniVendita_EseguiScript";
    /// <summary>
    /// CodAliquotaIVA and CodGruppoArticoli repeat suffixes of ID columns above; the notes at those
    /// ID constants apply.
    /// </summary>
    public const string TableField_CodAliquotaIVA = "CodAliquotaIVA";
    public const string TableField_CodGruppoArticoli = "CodGruppoArticoli";
    /// <summary>
    /// UltimoCodiceCassa and CodiceCassa further down are different column names.
    /// </summary>
    public const string TableField_UltimoCodiceCassa = "UltimoCodiceCassa";
    /// <summary>
    /// Five EComm_ constants are grouped here. A sixth, EComm_DataUltimoUpdMov, sits near the end
    /// of the class, so the prefix group is not contiguous.
    /// </summary>
    public const string TableField_EComm_FLAttivo = "EComm_FLAttivo";
    public const string TableField_EComm_QtaSaleWarning = "EComm_QtaSaleWarning";
    public const string TableField_EComm_QtaSaleRemove = "EComm_QtaSaleRemove";
    public const string TableField_EComm_Descrizione = "EComm_Descrizione";
    public const string TableField_EComm_DescrEstesa = "EComm_DescrEstesa";
    public const string TableField_QRCode = "QRCode";
    /// <summary>
    /// These lot constants, together with GGScadenzaLotto, GGScadenzaLottoATM and
    /// IDLayoutEtichettaLotto further down, mix the spellings "Lotto" and "Lotti", so a search has
    /// to try both.
    /// </summary>
    public const string TableField_FLAbilitaGestLotti = "FLAbilitaGestLotti";
    public const string TableField_FLAutoGenLotto = "FLAutoGenLotto";
    public const string TableField_CodTipoLotto = "CodTipoLotto";
    public const string TableField_PrefissoLotti = "PrefissoLotti";
    /// <summary>
    /// IngredientiRiga runs from 1 to 10 and AllergeniRiga below runs from 1 to 5, neither with an
    /// unsuffixed form. For example, "AllergeniRiga" + 6 names a column with no constant here.
    /// </summary>
    public const string TableField_IngredientiRiga1 = "IngredientiRiga1";
    public const string TableField_IngredientiRiga2 = "IngredientiRiga2";
    public const string TableField_IngredientiRiga3 = "IngredientiRiga3";
    public const string TableField_IngredientiRiga4 = "IngredientiRiga4";
    public const string TableField_IngredientiRiga5 = "IngredientiRiga5";
    public const string TableField_IngredientiRiga6 = "IngredientiRiga6";
    public const string TableField_IngredientiRiga7 = "IngredientiRiga7";
    public const string TableField_IngredientiRiga8 = "IngredientiRiga8";
    public const string TableField_IngredientiRiga9 = "IngredientiRiga9";
    public const string TableField_IngredientiRiga10 = "IngredientiRiga10";
    public const string TableField_AllergeniRiga1 = "AllergeniRiga1";
    public const string TableField_AllergeniRiga2 = "AllergeniRiga2";
    public const string TableField_AllergeniRiga3 = "AllergeniRiga3";
    public const string TableField_AllergeniRiga4 = "AllergeniRiga4";
    public const string TableField_AllergeniRiga5 = "AllergeniRiga5";
    public const string TableField_GGScadenzaLotto = "GGScadenzaLotto";
    public const string TableField_GGScadenzaLottoATM = "GGScadenzaLottoATM";
    public const string TableField_IDLayoutEtichettaLotto = "IDLayoutEtichettaLotto";
    /// <summary>
    /// The six HoReCa constants are grouped together, and the prefix is part of each column string.
    /// </summary>
    public const string TableField_HoReCaCodTipoArt = "HoReCaCodTipoArt";
    public const string TableField_HoReCaCodiceVariante = "HoReCaCodiceVariante";
    public const string TableField_HoReCaCodTipoVariante = "HoReCaCodTipoVariante";
    public const string TableField_HoReCaVarianteIncremento = "HoReCaVarianteIncremento";
    public const string TableField_HoReCaVarianteDecremento = "HoReCaVarianteDecremento";
    public const string TableField_HoReCaHoReCaPreferiti = "HoReCaHoReCaPreferiti";
    /// <summary>
    /// Eight Tabacchi constants are grouped here. The related FLTabacchi is the last constant of
    /// the class rather than part of this block.
    /// </summary>
    public const string TableField_TabacchiCodArt = "TabacchiCodArt";
    public const string TableField_TabacchiCodArtForn = "TabacchiCodArtForn";
    public const string TableField_TabacchiRadiato = "TabacchiRadiato";
    public const string TableField_TabacchiInfoConf = "TabacchiInfoConf";
    public const string TableField_TabacchiRiordino = "TabacchiRiordino";
    public const string TableField_TabacchiPesoUnita = "TabacchiPesoUnita";
    public const string TableField_TabacchiPezziUnita = "TabacchiPezziUnita";
    public const string TableField_TabacchiPrezzoKG = "TabacchiPrezzoKG";
    /// <summary>
    /// Both PortaleB2B_ constants keep the prefix and underscore inside the column string.
    /// </summary>
    public const string TableField_PortaleB2B_FLAttivo = "PortaleB2B_FLAttivo";
    public const string TableField_PortaleB2B_FLOrdVincoloGiac = "PortaleB2B_FLOrdVincoloGiac";
    public const string TableField_FLAbilitaDateScadenza = "FLAbilitaDateScadenza";
    public const string TableField_FLArtGiacPV_Preferito = "FLArtGiacPV_Preferito";
    public const string TableField_DataModifica = "DataModifica";
    /// <summary>
    /// "TimeStampCol" is also the value of the TimeStampCol constant in every other class in this
    /// folder except ArtCodiciAltConst.
    /// </summary>
    public const string TableField_TimeStampCol = "TimeStampCol";
    public const string TableField_FLInOfferta = "FLInOfferta";
    /// <summary>
    /// From here on, many constants restate suffixes of the ID columns above with Cod or Descr
    /// prefixes. Nothing in this class marks which names exist in the table and which exist only in
    /// the view.
    /// </summary>
    public const string TableField_DescrCategoria = "DescrCategoria";
    public const string TableField_DescrClasse = "DescrClasse";
    public const string TableField_DescrSottoClasse = "DescrSottoClasse";
    public const string TableField_AliquotaIVA = "AliquotaIVA";
    public const string TableField_CodNaturaAliquotaIVA = "CodNaturaAliquotaIVA";
    public const string TableField_UnitaMisuraConf = "UnitaMisuraConf";
    public const string TableField_UnitaMisuraConfRef = "UnitaMisuraConfRef";
    public const string TableField_CoefConvUnitaMisuraConfRef = "CoefConvUnitaMisuraConfRef";
    public const string TableField_DescrRepartoCassa = "DescrRepartoCassa";
    public const string TableField_DescrProduttore = "DescrProduttore";
    public const string TableField_CodPosizionamento = "CodPosizionamento";
    public const string TableField_CodStagionalita = "CodStagionalita";
    public const string TableField_CodRepartoCassa = "CodRepartoCassa";
    public const string TableField_CodCategoria = "CodCategoria";
    public const string TableField_CodClasse = "CodClasse";
    public const string TableField_CodSottoClasse = "CodSottoClasse";
    public const string TableField_CodUnitaMisura = "CodUnitaMisura";
    public const string TableField_CodUnitaMisuraConf = "CodUnitaMisuraConf";
    public const string TableField_CodProduttore = "CodProduttore";
    public const string TableField_CodiceCassa = "CodiceCassa";
    /// <summary>
    /// PrezzoAcq is a single column, while sale prices come in five levels. The first level is
    /// PrezzoVend with PrezzoVendIvato, and the other four append a digit 2 to 5 to both names. So
    /// "PrezzoVend" + n is valid only for n = 2 to 5, and level 1 uses the bare name.
    /// </summary>
    public const string TableField_PrezzoAcq = "PrezzoAcq";
    public const string TableField_PrezzoVend = "PrezzoVend";
    public const string TableField_PrezzoVendIvato = "PrezzoVendIvato";
    public const string TableField_PrezzoVend2 = "PrezzoVend2";
    public const string TableField_PrezzoVendIvato2 = "PrezzoVendIvato2";
    public const string TableField_PrezzoVend3 = "PrezzoVend3";
    public const string TableField_PrezzoVendIvato3 = "PrezzoVendIvato3";
    public const string TableField_PrezzoVend4 = "PrezzoVend4";
    public const string TableField_PrezzoVendIvato4 = "PrezzoVendIvato4";
    public const string TableField_PrezzoVend5 = "PrezzoVend5";
    public const string TableField_PrezzoVendIvato5 = "PrezzoVendIvato5";
    public const string TableField_CodStatoAssortimento = "CodStatoAssortimento";
    public const string TableField_DescrStato = "DescrStato";
    public const string TableField_CodiceLayoutEtichettaStandard = "CodiceLayoutEtichettaStandard";
    public const string TableField_CodTipoLayoutEtichettaStandard = "CodTipoLayoutEtichettaStandard";
    public const string TableField_CodiceLayoutEtichettaOfferta = "CodiceLayoutEtichettaOfferta";
    public const string TableField_CodiceLayoutEtichettaProdotto = "CodiceLayoutEtichettaProdotto";
    /// <summary>
    /// QtaGiacenza and QtaImpegnata each have a QtaMisura twin; each of the four is a separate
    /// column.
    /// </summary>
    public const string TableField_QtaGiacenza = "QtaGiacenza";
    public const string TableField_QtaMisuraGiacenza = "QtaMisuraGiacenza";
    public const string TableField_QtaImpegnata = "QtaImpegnata";
    public const string TableField_QtaMisuraImpegnata = "QtaMisuraImpegnata";
    public const string TableField_CodUnitaMisuraAcq = "CodUnitaMisuraAcq";
    public const string TableField_UnitaMisuraAcq = "UnitaMisuraAcq";
    public const string TableField_DescrGruppoArticoli = "DescrGruppoArticoli";
    public const string TableField_HasDiBa = "HasDiBa";
    public const string TableField_CodProvenienza = "CodProvenienza";
    public const string TableField_CodComposizione = "CodComposizione";
    /// <summary>
    /// DataUltimaVenditaCasse is a different string from the DataUltimaVendita column in
    /// ArtCodiciCassaConst.
    /// </summary>
    public const string TableField_DataUltimaVenditaCasse = "DataUltimaVenditaCasse";
    public const string TableField_EComm_DataUltimoUpdMov = "EComm_DataUltimoUpdMov";
    public const string TableField_FLTabacchi = "FLTabacchi";
  }
}
