' Declares string constants for the article table and view: TableName and ViewName hold the object
' names, and the TableField_ constants hold column names as text. No code runs here. Each member
' is a Const, so its text is copied into every compiled caller, and an assembly built against an
' old value keeps that value until it is rebuilt. Apart from TableField_ID, whose text is IDArt,
' each TableField_ constant holds exactly the part of its name after the prefix. For example,
' TableField_PrezzoVend2 holds PrezzoVend2 and TableField_DataModifica holds DataModifica.
Namespace Sydadex.Base
''' <summary>
''' Column names for Articolo and viewArticolo. Members are promoted to Sydadex.Base, and names such
''' as TableField_Codice exist in several modules, so an unqualified use is ambiguous and will not
''' compile.
''' </summary>
Public Module ArticoliConst

    ' "Articolo"
    Public Const TableName As String = "Articolo"

    ' "viewArticolo"
    Public Const ViewName As String = "viewArticolo"

    ' "IDArt"
    Public Const TableField_ID As String = "IDArt"
    ''' <summary>
    ''' The constants from here on have no comment repeating their text. They follow the same rule
    ''' as the rest, so TableField_CodStato holds CodStato, and a new column added the same way
    ''' keeps the naming predictable.
    ''' </summary>
    Public Const TableField_CodStato As String = "CodStato"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_DescrBreve As String = "DescrBreve"
    Public Const TableField_IDGruppoArt As String = "IDGruppoArt"
    ''' <summary>
    ''' IDCategoria and IDClasse hold the same text as CategorieConst.TableField_ID and
    ''' ClassiConst.TableField_ID. The strings are equal, but they are separate constants, so
    ''' changing one leaves the other unchanged.
    ''' </summary>
    Public Const TableField_IDCategoria As String = "IDCategoria"
    Public Const TableField_IDClasse As String = "IDClasse"
    Public Const TableField_IDSottoClasse As String = "IDSottoClasse"
    Public Const TableField_IDAliquotaIVA As String = "IDAliquotaIVA"
    Public Const TableField_IDUnitaMisuraConf As String = "IDUnitaMisuraConf"
    Public Const TableField_IDUnitaMisuraAcq As String = "IDUnitaMisuraAcq"

    Public Const TableField_FLEvidenziaDocAcq As String = "FLEvidenziaDocAcq"
    Public Const TableField_PezziImballo As String = "PezziImballo"
    ''' <summary>
    ''' Holds the same text as ClassiConst.TableField_IDRepartoCassa, again as an independent
    ''' constant.
    ''' </summary>
    Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
    Public Const TableField_IDRepProd As String = "IDRepProd"
    Public Const TableField_IDProduttore As String = "IDProduttore"
    Public Const TableField_IDProvenienza As String = "IDProvenienza"
    Public Const TableField_IDComposizione As String = "IDComposizione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_QtaConf As String = "QtaConf"
    Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
    Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"
    Public Const TableField_PathImmagine As String = "PathImmagine"
    Public Const TableField_FLImgToEComm As String = "FLImgToEComm"
    Public Const TableField_DescrEtichettaRiga1 As String = "DescrEtichettaRiga1"
    Public Const TableField_DescrEtichettaRiga2 As String = "DescrEtichettaRiga2"
    ''' <summary>
    ''' Label settings come in parallel sets. There are layout IDs for Standard, Offerta and
    ''' Prodotto, and label counts for Standard and Offerta, followed by a Stampare layout/count
    ''' pair and a ProdottoStampare layout/count pair. Prodotto has a layout constant but no
    ''' NumEtichetteProdotto constant.
    ''' </summary>
    Public Const TableField_IDLayoutEtichettaStandard As String = "IDLayoutEtichettaStandard"
    Public Const TableField_IDLayoutEtichettaOfferta As String = "IDLayoutEtichettaOfferta"
    Public Const TableField_IDLayoutEtichettaProdotto As String = "IDLayoutEtichettaProdotto"
    Public Const TableField_NumEtichetteStandard As String = "NumEtichetteStandard"
    Public Const TableField_NumEtichetteOfferta As String = "NumEtichetteOfferta"
    Public Const TableField_OrdEtichetteFlussoTerm As String = "OrdEtichetteFlussoTerm"
    Public Const TableField_IDLayoutEtichettaStampare As String = "IDLayoutEtichettaStampare"
    Public Const TableField_NumEtichetteStampare As String = "NumEtichetteStampare"
    Public Const TableField_IDLayoutEtichettaProdottoStampare As String = "IDLayoutEtichettaProdottoStampare"
    Public Const TableField_NumEtichetteProdottoStampare As String = "NumEtichetteProdottoStampare"
    ''' <summary>
    ''' The eight OpzioniVendita_ constants share one prefix. Joining the prefix with a suffix, e.g.
    ''' OpzioniVendita_ plus Scontabile, gives the same text as
    ''' TableField_OpzioniVendita_Scontabile; a suffix not listed here has no matching constant.
    ''' </summary>
    Public Const TableField_OpzioniVendita_CodImpostaPrezzo As String = "OpzioniVendita_CodImpostaPrezzo"
    Public Const TableField_OpzioniVendita_CodImpostaQuantita As String = "OpzioniVendita_CodImpostaQuantita"
    Public Const TableField_OpzioniVendita_ResoConsentito As String = "OpzioniVendita_ResoConsentito"
    Public Const TableField_OpzioniVendita_ScontiSubtotale As String = "OpzioniVendita_ScontiSubtotale"
    Public Const TableField_OpzioniVendita_Scontabile As String = "OpzioniVendita_Scontabile"
    Public Const TableField_OpzioniVendita_ObbligoCodiceAccessorio As String = "OpzioniVendita_ObbligoCodiceAccessorio"
    Public Const TableField_OpzioniVendita_FinalizzaScontrino As String = "OpzioniVendita_FinalizzaScontrino"
    Public Const TableField_OpzioniVendita_EseguiScript As String = "OpzioniVendita_EseguiScript"
    Public Const TableField_CodAliquotaIVA As String = "CodAliquotaIVA"
    Public Const TableField_CodGruppoArticoli As String = "CodGruppoArticoli"
    Public Const TableField_UltimoCodiceCassa As String = "UltimoCodiceCassa"
    ''' <summary>
    ''' There are five EComm_ columns here, plus EComm_DataUltimoUpdMov near the end of the module,
    ''' which sits apart from this group.
    ''' </summary>
    Public Const TableField_EComm_FLAttivo As String = "EComm_FLAttivo"
    Public Const TableField_EComm_QtaSaleWarning As String = "EComm_QtaSaleWarning"
    Public Const TableField_EComm_QtaSaleRemove As String = "EComm_QtaSaleRemove"
    Public Const TableField_EComm_Descrizione As String = "EComm_Descrizione"
    Public Const TableField_EComm_DescrEstesa As String = "EComm_DescrEstesa"
    Public Const TableField_QRCode As String = "QRCode"
    ''' <summary>
    ''' The lot columns are FLAbilitaGestLotti, FLAutoGenLotto, CodTipoLotto and PrefissoLotti here.
    ''' GGScadenzaLotto, GGScadenzaLottoATM and IDLayoutEtichettaLotto come after the allergen
    ''' lines.
    ''' </summary>
    Public Const TableField_FLAbilitaGestLotti As String = "FLAbilitaGestLotti"
    Public Const TableField_FLAutoGenLotto As String = "FLAutoGenLotto"
    Public Const TableField_CodTipoLotto As String = "CodTipoLotto"
    Public Const TableField_PrefissoLotti As String = "PrefissoLotti"
    ''' <summary>
    ''' Ingredient lines run from IngredientiRiga1 to IngredientiRiga10 with no gaps. Building
    ''' "IngredientiRiga" &amp; n for n from 1 to 10 yields exactly these ten values; n = 11 gives
    ''' IngredientiRiga11, which no constant here holds.
    ''' </summary>
    Public Const TableField_IngredientiRiga1 As String = "IngredientiRiga1"
    Public Const TableField_IngredientiRiga2 As String = "IngredientiRiga2"
    Public Const TableField_IngredientiRiga3 As String = "IngredientiRiga3"
    Public Const TableField_IngredientiRiga4 As String = "IngredientiRiga4"
    Public Const TableField_IngredientiRiga5 As String = "IngredientiRiga5"
    Public Const TableField_IngredientiRiga6 As String = "IngredientiRiga6"
    Public Const TableField_IngredientiRiga7 As String = "IngredientiRiga7"
    Public Const TableField_IngredientiRiga8 As String = "IngredientiRiga8"
    Public Const TableField_IngredientiRiga9 As String = "IngredientiRiga9"
    Public Const TableField_IngredientiRiga10 As String = "IngredientiRiga10"
    ''' <summary>
    ''' Allergen lines stop at five, AllergeniRiga1 through AllergeniRiga5, half the ingredient
    ''' count. A loop over both series therefore needs a separate upper bound for each.
    ''' </summary>
    Public Const TableField_AllergeniRiga1 As String = "AllergeniRiga1"
    Public Const TableField_AllergeniRiga2 As String = "AllergeniRiga2"
    Public Const TableField_AllergeniRiga3 As String = "AllergeniRiga3"
    Public Const TableField_AllergeniRiga4 As String = "AllergeniRiga4"
    Public Const TableField_AllergeniRiga5 As String = "AllergeniRiga5"
    Public Const TableField_GGScadenzaLotto As String = "GGScadenzaLotto"
    Public Const TableField_GGScadenzaLottoATM As String = "GGScadenzaLottoATM"
    Public Const TableField_IDLayoutEtichettaLotto As String = "IDLayoutEtichettaLotto"
    ''' <summary>
    ''' There are seven HoReCa columns, and the last five share the longer HoReCaVariante prefix.
    ''' </summary>
    Public Const TableField_HoReCaCodTipoArt As String = "HoReCaCodTipoArt"
    Public Const TableField_HoReCaObbligoPeso As String = "HoReCaObbligoPeso"
    Public Const TableField_HoReCaVarianteCodice As String = "HoReCaVarianteCodice"
    Public Const TableField_HoReCaVarianteCodTipo As String = "HoReCaVarianteCodTipo"
    Public Const TableField_HoReCaVarianteIncremento As String = "HoReCaVarianteIncremento"
    Public Const TableField_HoReCaVarianteDecremento As String = "HoReCaVarianteDecremento"
    Public Const TableField_HoReCaVariantePreferiti As String = "HoReCaVariantePreferiti"
    ''' <summary>
    ''' There are eight Tabacchi columns. FLTabacchi, declared at the end of the module, does not
    ''' start with TableField_Tabacchi, so a search on that prefix misses it.
    ''' </summary>
    Public Const TableField_TabacchiCodArt As String = "TabacchiCodArt"
    Public Const TableField_TabacchiCodArtForn As String = "TabacchiCodArtForn"
    Public Const TableField_TabacchiRadiato As String = "TabacchiRadiato"
    Public Const TableField_TabacchiInfoConf As String = "TabacchiInfoConf"
    Public Const TableField_TabacchiRiordino As String = "TabacchiRiordino"
    Public Const TableField_TabacchiPesoUnita As String = "TabacchiPesoUnita"
    Public Const TableField_TabacchiPezziUnita As String = "TabacchiPezziUnita"
    Public Const TableField_TabacchiPrezzoKG As String = "TabacchiPrezzoKG"
    Public Const TableField_PortaleB2B_FLAttivo As String = "PortaleB2B_FLAttivo"
    Public Const TableField_PortaleB2B_FLOrdVincoloGiac As String = "PortaleB2B_FLOrdVincoloGiac"
    Public Const TableField_FLAbilitaDateScadenza As String = "FLAbilitaDateScadenza"
    Public Const TableField_FLArtGiacPV_Preferito As String = "FLArtGiacPV_Preferito"

    ' "DataModifica"
    Public Const TableField_DataModifica As String = "DataModifica"

    ' "TimeStampCol"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' "FLInOfferta"
    Public Const TableField_FLInOfferta As String = "FLInOfferta"

    ' "DescrCategoria"
    Public Const TableField_DescrCategoria As String = "DescrCategoria"

    ' "DescrClasse"
    Public Const TableField_DescrClasse As String = "DescrClasse"

    ' "DescrSottoClasse"
    Public Const TableField_DescrSottoClasse As String = "DescrSottoClasse"

    ' "AliquotaIVA"
    Public Const TableField_AliquotaIVA As String = "AliquotaIVA"

    ' "CodNaturaAliquotaIVA"
    Public Const TableField_CodNaturaAliquotaIVA As String = "CodNaturaAliquotaIVA"

    ' "UnitaMisuraConf"
    Public Const TableField_UnitaMisuraConf As String = "UnitaMisuraConf"

    ' "UnitaMisuraConfRef"
    Public Const TableField_UnitaMisuraConfRef As String = "UnitaMisuraConfRef"

    ' "CoefConvUnitaMisuraConfRef"
    Public Const TableField_CoefConvUnitaMisuraConfRef As String = "CoefConvUnitaMisuraConfRef"

    ' "DescrRepartoCassa"
    Public Const TableField_DescrRepartoCassa As String = "DescrRepartoCassa"

    ' "DescrProduttore"
    Public Const TableField_DescrProduttore As String = "DescrProduttore"

    ''' <summary>
    ''' CodPosizionamento and CodStagionalita have no ID counterpart in this module.
    ''' </summary>
    Public Const TableField_CodPosizionamento As String = "CodPosizionamento"
    Public Const TableField_CodStagionalita As String = "CodStagionalita"

    ''' <summary>
    ''' From here the module mostly holds Cod and Descr names beside ID columns declared earlier,
    ''' e.g. CodCategoria beside IDCategoria and CodProduttore beside IDProduttore. Both forms are
    ''' separate constants with different text.
    ''' </summary>
    Public Const TableField_CodRepartoCassa As String = "CodRepartoCassa"
    Public Const TableField_CodCategoria As String = "CodCategoria"
    Public Const TableField_CodClasse As String = "CodClasse"
    Public Const TableField_CodSottoClasse As String = "CodSottoClasse"
    Public Const TableField_CodUnitaMisura As String = "CodUnitaMisura"
    Public Const TableField_CodUnitaMisuraConf As String = "CodUnitaMisuraConf"
    Public Const TableField_CodProduttore As String = "CodProduttore"
    Public Const TableField_CodiceCassa As String = "CodiceCassa"
    ''' <summary>
    ''' Prices come as PrezzoVend/PrezzoVendIvato pairs for five levels, and level 1 has no digit.
    ''' Building "PrezzoVend" &amp; n with n = 1 gives PrezzoVend1, which matches no constant, while
    ''' n = 2 to 5 do match, so code indexing the levels must treat level 1 as the bare name.
    ''' </summary>
    Public Const TableField_PrezzoAcq As String = "PrezzoAcq"
    Public Const TableField_PrezzoVend As String = "PrezzoVend"
    Public Const TableField_PrezzoVendIvato As String = "PrezzoVendIvato"
    Public Const TableField_PrezzoVend2 As String = "PrezzoVend2"
    Public Const TableField_PrezzoVendIvato2 As String = "PrezzoVendIvato2"
    Public Const TableField_PrezzoVend3 As String = "PrezzoVend3"
    Public Const TableField_PrezzoVendIvato3 As String = "PrezzoVendIvato3"
    Public Const TableField_PrezzoVend4 As String = "PrezzoVend4"
    Public Const TableField_PrezzoVendIvato4 As String = "PrezzoVendIvato4"
    Public Const TableField_PrezzoVend5 As String = "PrezzoVend5"
    Public Const TableField_PrezzoVendIvato5 As String = "PrezzoVendIvato5"

    Public Const TableField_CodStatoAssortimento As String = "CodStatoAssortimento"

    ' "DescrStato"
    Public Const TableField_DescrStato As String = "DescrStato"

    ''' <summary>
    ''' These Codice and CodTipo layout names sit beside the IDLayoutEtichetta columns above. Only
    ''' Standard has a CodTipoLayout constant; Offerta and Prodotto have only a Codice one.
    ''' </summary>
    Public Const TableField_CodiceLayoutEtichettaStandard As String = "CodiceLayoutEtichettaStandard"
    Public Const TableField_CodTipoLayoutEtichettaStandard As String = "CodTipoLayoutEtichettaStandard"
    Public Const TableField_CodiceLayoutEtichettaOfferta As String = "CodiceLayoutEtichettaOfferta"
    Public Const TableField_CodiceLayoutEtichettaProdotto As String = "CodiceLayoutEtichettaProdotto"

    ''' <summary>
    ''' Quantities come in pairs, each Qta name with a QtaMisura counterpart, for Giacenza and for
    ''' Impegnata.
    ''' </summary>
    Public Const TableField_QtaGiacenza As String = "QtaGiacenza"
    Public Const TableField_QtaMisuraGiacenza As String = "QtaMisuraGiacenza"
    Public Const TableField_QtaImpegnata As String = "QtaImpegnata"
    Public Const TableField_QtaMisuraImpegnata As String = "QtaMisuraImpegnata"

    ''' <summary>
    ''' CodUnitaMisuraAcq and UnitaMisuraAcq sit beside IDUnitaMisuraAcq from the top block, as
    ''' CodUnitaMisuraConf and UnitaMisuraConf do for IDUnitaMisuraConf.
    ''' </summary>
    Public Const TableField_CodUnitaMisuraAcq As String = "CodUnitaMisuraAcq"
    Public Const TableField_UnitaMisuraAcq As String = "UnitaMisuraAcq"

    Public Const TableField_DescrGruppoArticoli As String = "DescrGruppoArticoli"

    Public Const TableField_HasDiBa As String = "HasDiBa"

    Public Const TableField_CodProvenienza As String = "CodProvenienza"
    Public Const TableField_CodComposizione As String = "CodComposizione"

    Public Const TableField_DataUltimaVenditaCasse As String = "DataUltimaVenditaCasse"
    Public Const TableField_EComm_DataUltimoUpdMov As String = "EComm_DataUltimoUpdMov"

    ''' <summary>
    ''' Holds the same text as CategorieConst.TableField_FLTabacchi; the two are independent
    ''' constants.
    ''' </summary>
    Public Const TableField_FLTabacchi As String = "FLTabacchi"


End Module
End Namespace
