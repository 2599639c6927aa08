' Gives names to the rows and columns of the Configurazioni settings table, and integer codes to
' individual settings, grouped by a name prefix such as ImportExport_, TPTouch_ or DocAcq_. The
' code numbers restart in almost every group, so a number identifies a setting only together with
' its group prefix. For example, 1 is both Sicurezza_StringID and
' Consolidati_EnableMovimentazioneArt. The module is Public, and several names here (TableName,
' TableField_Codice, TableField_Descrizione, TableField_TimeStampCol) are also declared by other
' modules in Sydadex.Base, so callers should qualify them with ConfigurazioniConst. These are
' Const values, which compile into the calling code, so changing a number requires rebuilding
' every assembly that uses it.
Namespace Sydadex.Base
Public Module ConfigurazioniConst

    ''' <summary>
    ''' The table name, kept apart from the TableField_ column names below, which callers combine
    ''' with it when they address the settings table.
    ''' </summary>
    Public Const TableName As String = "Configurazioni"

    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_DescrEstesa As String = "DescrEstesa"
    ''' <summary>
    ''' A stored setting can be read from one of three value columns: text (Valore), numeric
    ''' (ValoreNum) or binary (ValoreBinary); which one a given code uses is decided by its callers,
    ''' not here.
    ''' </summary>
    Public Const TableField_Valore As String = "Valore"
    Public Const TableField_ValoreNum As String = "ValoreNum"
    Public Const TableField_ValoreBinary As String = "ValoreBinary"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_ValoreBinaryResolved = "ValoreBinaryResolved"

    'Conf
    Public Const Sicurezza_StringID As Integer = 1
    ''' <summary>
    ''' The Sicurezza codes run from 1 to 4 without gaps.
    ''' </summary>
    Public Const Sicurezza_CloudStorageUpdateRoot As Integer = 2
    Public Const Sicurezza_CloudStorageUserName As Integer = 3
    Public Const Sicurezza_CloudStorageUserPwd As Integer = 4

    ''' <summary>
    ''' Generiche is the only group here that starts at 0, and it has no code 7, so its highest
    ''' value (15) does not equal its number of entries.
    ''' </summary>
    Public Const Generiche_Versione As Integer = 0
    Public Const Generiche_CodInstallazione As Integer = 1
    Public Const Generiche_CodLocalizzazione As Integer = 2
    Public Const Generiche_SMTPServer As Integer = 3
    Public Const Generiche_SMTPServerPort As Integer = 4
    Public Const Generiche_SMTPServerUserName As Integer = 5
    Public Const Generiche_SMTPServerUserPwd As Integer = 6
    Public Const Generiche_SydadexWebServiceURL As Integer = 8
    Public Const Generiche_SydadexWebServiceUserName As Integer = 9
    Public Const Generiche_SydadexWebServiceUserPwd As Integer = 10
    Public Const Generiche_PathBackupDB As Integer = 11
    Public Const Generiche_GGBackupDBRetention As Integer = 12
    ''' <summary>
    ''' Generiche_CodiceInstallazione (13) and Generiche_CodInstallazione (1) have near-identical
    ''' names but are distinct codes, so one cannot stand in for the other.
    ''' </summary>
    Public Const Generiche_CodiceInstallazione As Integer = 13
    Public Const Generiche_DocVendEnableWebService As Integer = 14
    Public Const Generiche_FidelityEnableWebService As Integer = 15

    Public Const Consolidati_EnableMovimentazioneArt As Integer = 1
    Public Const Consolidati_EnableInfoCtrlIncassi As Integer = 2

    ''' <summary>
    ''' ImportExport is the largest group, numbered 1 to 76 with no gaps, so the next free code is
    ''' 77.
    ''' </summary>
    Public Const ImportExport_RootPathFile As Integer = 1
    Public Const ImportExport_PathTPPos_Imports As Integer = 2
    ''' <summary>
    ''' External commands come as consecutive triples of command, Timeout and Params codes:
    ''' ScaricoTerm 3/4/5, ScontriniRealTime 9/10/11, PostImportScontrini 12/13/14 and
    ''' PostImportTPDocPV 15/16/17. For a command at code b, its Timeout is b+1 and its Params is
    ''' b+2.
    ''' </summary>
    Public Const ImportExport_CMDScaricoTerm As Integer = 3
    Public Const ImportExport_CMDScaricoTermTimeout As Integer = 4
    Public Const ImportExport_CMDScaricoTermParams As Integer = 5
    Public Const ImportExport_TPTermEnableInterface As Integer = 6
    Public Const ImportExport_TermDocAcqFullFileName As Integer = 7
    Public Const ImportExport_TermEtichetteFullFileName As Integer = 8
    Public Const ImportExport_CMDScontriniRealTime As Integer = 9
    Public Const ImportExport_CMDScontriniRealTimeTimeout As Integer = 10
    Public Const ImportExport_CMDScontriniRealTimeParams As Integer = 11
    Public Const ImportExport_CMDPostImportScontrini As Integer = 12
    Public Const ImportExport_CMDPostImportScontriniTimeout As Integer = 13
    Public Const ImportExport_CMDPostImportScontriniParams As Integer = 14
    Public Const ImportExport_CMDPostImportTPDocPV As Integer = 15
    Public Const ImportExport_CMDPostImportTPDocPVTimeout As Integer = 16
    Public Const ImportExport_CMDPostImportTPDocPVParams As Integer = 17
    Public Const ImportExport_TermInventarioFullFileName As Integer = 18
    Public Const ImportExport_PathFileDC As Integer = 19
    Public Const ImportExport_PathFileDCRealTime As Integer = 20
    Public Const ImportExport_TermOrdineFornFullFileName As Integer = 21
    Public Const ImportExport_ContabilitaTipo As Integer = 22
    Public Const ImportExport_TermVarPrzFullFileName As Integer = 23
    ''' <summary>
    ''' DocVend, DocAcq and Scontrini each have their own GGEODRestore code, numbered consecutively
    ''' 24, 25 and 26.
    ''' </summary>
    Public Const ImportExport_ExportDocVendGGEODRestore As Integer = 24
    Public Const ImportExport_ExportDocAcqGGEODRestore As Integer = 25
    Public Const ImportExport_ExportScontriniGGEODRestore As Integer = 26
    Public Const ImportExport_TPTermCreaArtNonTrovati As Integer = 27
    Public Const ImportExport_PathFileFlussi As Integer = 28
    ''' <summary>
    ''' The FlussiCeDi entries are not contiguous: they occupy 29–31, 35–39, 43–47, 73 and 76.
    ''' Visual Basic ignores case in identifiers, so the FlussiCedi and FlussiCeDi spellings refer
    ''' to the same names, whichever is typed.
    ''' </summary>
    Public Const ImportExport_FlussiCedi_CodTipo As Integer = 29
    Public Const ImportExport_FlussiCeDi_Path As Integer = 30
    Public Const ImportExport_FlussiCeDi_GGUltimaVendArtEtichette As Integer = 31
    Public Const ImportExport_ECommCodTipo As Integer = 32
    Public Const ImportExport_ECommIDPV As Integer = 33
    Public Const ImportExport_ECommIDClienteFatt As Integer = 34
    Public Const ImportExport_FlussiCeDi_UsaDescrArt As Integer = 35
    Public Const ImportExport_FlussiCedi_UsaRepCassa As Integer = 36
    Public Const ImportExport_FlussiCeDi_UsaAlberoMerc As Integer = 37
    Public Const ImportExport_FlussiCeDi_UsaPrzVendCons As Integer = 38
    Public Const ImportExport_FlussiCeDi_SpostaCodiciCassa As Integer = 39
    Public Const ImportExport_TermDocVendFullFileName As Integer = 40
    Public Const ImportExport_TermDocTrasfMerciFullFileName As Integer = 41
    Public Const ImportExport_DocResetFLEsportato As Integer = 42
    Public Const ImportExport_FlussiCeDi_PLUBilImportEnabled As Integer = 43
    Public Const ImportExport_FlussiCeDi_PLUBilIngredientiImportEnabled As Integer = 44
    Public Const ImportExport_FlussiCeDi_PLUBilBanchi As Integer = 45
    Public Const ImportExport_FlussiCeDi_PLUBilBanchiConv As Integer = 46
    Public Const ImportExport_FlussiCeDi_PLUBilCodCassaPrefix As Integer = 47
    Public Const ImportExport_HoReCa_CodTipoSoftware As Integer = 48
    Public Const ImportExport_HoReCa_ParamImport As Integer = 49
    Public Const ImportExport_RepartiEsclusiFlussiCentralizzazione As Integer = 50
    Public Const ImportExport_TPOrdiniIDPVRiferimento As Integer = 51
    Public Const ImportExport_CodTipoLibroIngredienti As Integer = 52
    Public Const ImportExport_ConfigurazioniLibroIngredienti As Integer = 53
    Public Const ImportExport_ECommCodiceStore As Integer = 54
    Public Const ImportExport_HoReCa_ParamImportPreconti As Integer = 55
    ''' <summary>
    ''' The FatturaPA settings form one contiguous block, 56 to 65. The four SoggettoEmittente parts
    ''' are 62 to 65.
    ''' </summary>
    Public Const ImportExport_FatturaPA_ProgressivoInvio As Integer = 56
    Public Const ImportExport_FatturaPA_CodTemplateNomeFileExport As Integer = 57
    Public Const ImportExport_FatturaPA_PathNotifiche As Integer = 58
    Public Const ImportExport_FatturaPA_PathBackup As Integer = 59
    Public Const ImportExport_FatturaPA_PathTrasmissioni As Integer = 60
    Public Const ImportExport_FatturaPA_PathRicezioni As Integer = 61
    Public Const ImportExport_FatturaPA_SoggettoEmittente_IDPaese As Integer = 62
    Public Const ImportExport_FatturaPA_SoggettoEmittente_IDCodice As Integer = 63
    Public Const ImportExport_FatturaPA_SoggettoEmittente_CodiceFiscale As Integer = 64
    Public Const ImportExport_FatturaPA_SoggettoEmittente_Denominazione As Integer = 65
    Public Const ImportExport_ImprtArtExcel_Avanzato As Integer = 66
    Public Const ImportExport_IDNF As Integer = 67
    Public Const ImportExport_TPTermIndirizziIP As Integer = 68
    Public Const ImportExport_DocVendResetFLEsportaInfoFatturaPA As Integer = 69
    Public Const ImportExport_Corrispettivi_PathExport As Integer = 70
    Public Const ImportExport_Corrispettivi_Progressivo As Integer = 71
    Public Const ImportExport_ImportaScontriniNF As Integer = 72
    Public Const ImportExport_FlussiCeDi_PLUBilAddCodBanco As Integer = 73
    Public Const ImportExport_TPDoc_DocAcqTestateDaVerificare As Integer = 74
    Public Const ImportExport_SovrascriviDocAcqVerificati As Integer = 75
    ''' <summary>
    ''' Holds the highest ImportExport code. The spelling Lenght is part of the identifier and must
    ''' be kept as is wherever it is referenced.
    ''' </summary>
    Public Const ImportExport_FlussiCeDi_PLUBilLenght As Integer = 76

    ''' <summary>
    ''' DashboardVendite and Layout are two-entry groups, each numbered 1 and 2. Identifiers such as
    ''' ShowVertilaLines are used with their spelling as written.
    ''' </summary>
    Public Const DashboardVendite_GiornoReparti_CodTipoReparto As Integer = 1
    Public Const DashboardVendite_AnnoMesi_ShowYearColumn As Integer = 2

    Public Const Layout_Grid_AlternateRowBackColor As Integer = 1
    Public Const Layout_Grid_ShowVertilaLines As Integer = 2

    ''' <summary>
    ''' Fornitori, ClientiFatt and Offerte all use 1 for EnableAutoGenCod and 2 for
    ''' AutoGenCodPrefix, so code that handles these flags can use the same two numbers across the
    ''' three groups.
    ''' </summary>
    Public Const Fornitori_EnableAutoGenCod As Integer = 1
    Public Const Fornitori_AutoGenCodPrefix As Integer = 2

    Public Const ClientiFatt_EnableAutoGenCod As Integer = 1
    Public Const ClientiFatt_AutoGenCodPrefix As Integer = 2
    Public Const ClientiFatt_EnableDescr As Integer = 3
    Public Const ClientiFatt_FLPrezziNettoIVADefaultValue As Integer = 4

    ''' <summary>
    ''' Articoli has no code 16: the group runs 1–15 and then resumes at 17 after the blank line, up
    ''' to 21.
    ''' </summary>
    Public Const Articoli_CodAutoGenCod As Integer = 1
    Public Const Articoli_EnableAlternativePrices As Integer = 2
    Public Const Articoli_CodTipoValorizzazioneGiacenzaMagazzino As Integer = 3
    Public Const Articoli_EnableFastIns As Integer = 4
    Public Const Articoli_CambioPrzAqRicalcolaPrzVend As Integer = 5
    Public Const Articoli_PropagaPrzVendClusterDefault As Integer = 6
    Public Const Articoli_ElencoShowCodiciCassa As Integer = 7
    Public Const Articoli_ElencoShowPrezziVendCluster As Integer = 8
    Public Const Articoli_CodOrdinamentoElenco As Integer = 9
    Public Const Articoli_ElencoMaxPageRows As Integer = 10
    Public Const Articoli_AutoGenCodCentralizzazione As Integer = 11
    Public Const Articoli_AutoGenCodCentralizzazionePrefix As Integer = 12
    Public Const Articoli_ElencoShowDatiMagazzino As Integer = 13
    Public Const Articoli_FastInsCreaPrezzoListino As Integer = 14
    Public Const Articoli_CategoriaRequired As Integer = 15

    Public Const Articoli_GestPrezziVendArtRicalcolaPrezziVendArt As Integer = 17
    Public Const Articoli_GestPrezziVendArtCodOrdinamento As Integer = 18
    Public Const Articoli_GestPrezziVendArtCodTipoPrezzoAcq As Integer = 19
    Public Const Articoli_ElencoShowInfoDiBaVend As Integer = 20
    Public Const Articoli_GestPrezziVendArtPropagaPrezziVenditaTraCluster As Integer = 21

    ''' <summary>
    ''' Three record fields are described by consecutive Start and Lenght code pairs: CodCassa 2/3,
    ''' CodArtForn 4/5 and Qta 6/7. The file type is code 1. Inventario uses exactly the same
    ''' numbering for its entries of the same names.
    ''' </summary>
    Public Const ArticoliEtichette_TermCodTipoFile As Integer = 1
    Public Const ArticoliEtichette_TermTracciatoCodCassaStart As Integer = 2
    Public Const ArticoliEtichette_TermTracciatoCodCassaLenght As Integer = 3
    Public Const ArticoliEtichette_TermTracciatoCodArtFornStart As Integer = 4
    Public Const ArticoliEtichette_TermTracciatoCodArtFornLenght As Integer = 5
    Public Const ArticoliEtichette_TermTracciatoQtaStart As Integer = 6
    Public Const ArticoliEtichette_TermTracciatoQtaLenght As Integer = 7
    Public Const ArticoliEtichette_EnableGenCodArtFornBarcode As Integer = 8
    Public Const ArticoliEtichette_PrefissoCodArtFornBarcode As Integer = 9

    ''' <summary>
    ''' The five GridInfoEtiProd slots follow a fixed pattern: for slot n, CodInfoTipo is 11+n,
    ''' DescrInfoTipo is 16+n and PathIconaInfoTipo is 21+n. Slot 3, for example, is 14, 19 and 24.
    ''' The two column captions take 10 and 11.
    ''' </summary>
    Public Const ArticoliEtichette_GridInfoEtiProdCaptionColInfo1 As Integer = 10
    Public Const ArticoliEtichette_GridInfoEtiProdCaptionColInfo2 As Integer = 11
    Public Const ArticoliEtichette_GridInfoEtiProdCodInfoTipo1 As Integer = 12
    Public Const ArticoliEtichette_GridInfoEtiProdCodInfoTipo2 As Integer = 13
    Public Const ArticoliEtichette_GridInfoEtiProdCodInfoTipo3 As Integer = 14
    Public Const ArticoliEtichette_GridInfoEtiProdCodInfoTipo4 As Integer = 15
    Public Const ArticoliEtichette_GridInfoEtiProdCodInfoTipo5 As Integer = 16
    Public Const ArticoliEtichette_GridInfoEtiProdDescrInfoTipo1 As Integer = 17
    Public Const ArticoliEtichette_GridInfoEtiProdDescrInfoTipo2 As Integer = 18
    Public Const ArticoliEtichette_GridInfoEtiProdDescrInfoTipo3 As Integer = 19
    Public Const ArticoliEtichette_GridInfoEtiProdDescrInfoTipo4 As Integer = 20
    Public Const ArticoliEtichette_GridInfoEtiProdDescrInfoTipo5 As Integer = 21
    Public Const ArticoliEtichette_GridInfoEtiProdPathIconaInfoTipo1 As Integer = 22
    Public Const ArticoliEtichette_GridInfoEtiProdPathIconaInfoTipo2 As Integer = 23
    Public Const ArticoliEtichette_GridInfoEtiProdPathIconaInfoTipo3 As Integer = 24
    Public Const ArticoliEtichette_GridInfoEtiProdPathIconaInfoTipo4 As Integer = 25
    Public Const ArticoliEtichette_GridInfoEtiProdPathIconaInfoTipo5 As Integer = 26

    ''' <summary>
    ''' ArtGiacenzePV codes run from 1 to 4.
    ''' </summary>
    Public Const ArtGiacenzePV_IDsPVSel As Integer = 1
    Public Const ArtGiacenzePV_CodOrdinamentoElenco As Integer = 2
    Public Const ArtGiacenzePV_ElencoMaxPageRows As Integer = 3
    Public Const ArtGiacenzePV_RefreshTimerInterval As Integer = 4

    Public Const ArtFornitore_ValorizzaPrzAcqPrezziVendCluster As Integer = 1
    Public Const ArtFornitore_ValorizzaPrzVendPrezziVendCluster As Integer = 2

    ''' <summary>
    ''' ArticoliTabacchi codes run from 1 to 8 without gaps.
    ''' </summary>
    Public Const ArticoliTabacchi_PercentualeAgio As Integer = 1
    Public Const ArticoliTabacchi_CodificaIniziale As Integer = 2
    Public Const ArticoliTabacchi_DataUltimaAnagImp As Integer = 3
    Public Const ArticoliTabacchi_TipoAnagImport As Integer = 4
    Public Const ArticoliTabacchi_UsaDescrArt As Integer = 5
    Public Const ArticoliTabacchi_UsaMerceologico As Integer = 6
    Public Const ArticoliTabacchi_UsaRepHoReCa As Integer = 7
    Public Const ArticoliTabacchi_AssociaForn As Integer = 8

    ''' <summary>
    ''' CodiciBilancia has no Enable flag, so Prefix and Len are 1 and 2 here. CodiciCassa below
    ''' shifts them to 2 and 3 because EnableAutoGenCod takes 1.
    ''' </summary>
    Public Const CodiciBilancia_AutoGenCodPrefix As Integer = 1
    Public Const CodiciBilancia_AutoGenCodLen As Integer = 2

    Public Const CodiciCassa_EnableAutoGenCod As Integer = 1
    Public Const CodiciCassa_AutoGenCodPrefix As Integer = 2
    Public Const CodiciCassa_AutoGenCodLen As Integer = 3

    Public Const Offerte_EnableAutoGenCod As Integer = 1
    Public Const Offerte_AutoGenCodPrefix As Integer = 2

    ''' <summary>
    ''' HoReCa_Reparti and HoReCa_Varianti are separate prefixes. Varianti declares only code 2, and
    ''' 1 belongs to Reparti.
    ''' </summary>
    Public Const HoReCa_Reparti_EnableAutoGenCod As Integer = 1

    Public Const HoReCa_Varianti_CodArtCassaVendite As Integer = 2

    ''' <summary>
    ''' The Fidelity customer checks come in pairs, a required flag followed by a unique flag: EMail
    ''' is 2/3 and NumTelMobile is 4/5.
    ''' </summary>
    Public Const Fidelity_TessereNonDomiciliate As Integer = 1
    Public Const Fidelity_ClienteEMailObbligatoria As Integer = 2
    Public Const Fidelity_ClienteEMailUnivoca As Integer = 3
    Public Const Fidelity_ClienteNumTelMobileObbligatorio As Integer = 4
    Public Const Fidelity_ClienteNumTelMobileUnivoco As Integer = 5

    Public Const MsgFidelity_IndirizzoEMailMittente As Integer = 1
    Public Const MsgFidelity_SendEMailIntervalloScansione As Integer = 2

    ''' <summary>
    ''' OrdiniForn codes run from 1 to 14.
    ''' </summary>
    Public Const OrdiniForn_OrderResendPwd As Integer = 1
    Public Const OrdiniForn_CatalogoSoloArtOrdinabili As Integer = 2
    Public Const OrdiniForn_QtaMaxRiga As Integer = 3
    Public Const OrdiniForn_ImportoMinimo As Integer = 4
    Public Const OrdiniForn_TrasmArtNonOrdinabili As Integer = 5
    Public Const OrdiniForn_CodTipoValorizzazione As Integer = 6
    Public Const OrdiniForn_TrasmSort As Integer = 7
    ''' <summary>
    ''' OrdiniForn uses the same Start and Lenght pattern as ArticoliEtichette, but offset: CodCassa
    ''' is 8/9, CodArtForn 10/11 and Qta 12/13. The file type comes after them at 14 instead of at
    ''' 1, so numbers cannot be copied from one group to the other.
    ''' </summary>
    Public Const OrdiniForn_TermTracciatoCodCassaStart As Integer = 8
    Public Const OrdiniForn_TermTracciatoCodCassaLenght As Integer = 9
    Public Const OrdiniForn_TermTracciatoCodArtFornStart As Integer = 10
    Public Const OrdiniForn_TermTracciatoCodArtFornLenght As Integer = 11
    Public Const OrdiniForn_TermTracciatoQtaStart As Integer = 12
    Public Const OrdiniForn_TermTracciatoQtaLenght As Integer = 13
    Public Const OrdiniForn_TermCodTipoFile As Integer = 14

    ''' <summary>
    ''' The DocAcq GestPrezziVendArt settings are spread out (1, 2, 9, 10 and, as GestPrezziVend,
    ''' 19). The layout pairs are CodCassa 3/4, CodArtForn 5/6 and Qta 7/8, and the file type is 11.
    ''' </summary>
    Public Const DocAcq_GestPrezziVendArtRicalcolaPrezziVendArt As Integer = 1
    Public Const DocAcq_GestPrezziVendArtCodOrdinamento As Integer = 2
    Public Const DocAcq_TermTracciatoCodCassaStart As Integer = 3
    Public Const DocAcq_TermTracciatoCodCassaLenght As Integer = 4
    Public Const DocAcq_TermTracciatoCodArtFornStart As Integer = 5
    Public Const DocAcq_TermTracciatoCodArtFornLenght As Integer = 6
    Public Const DocAcq_TermTracciatoQtaStart As Integer = 7
    Public Const DocAcq_TermTracciatoQtaLenght As Integer = 8
    Public Const DocAcq_GestPrezziVendArtEnabled As Integer = 9
    Public Const DocAcq_GestPrezziVendArtVisualizzaTuttiArticoli As Integer = 10
    Public Const DocAcq_TermCodTipoFile As Integer = 11
    Public Const DocAcq_CodTipoValorizzazione As Integer = 12
    Public Const DocAcq_CercaCodCassaFallitoInsArt As Integer = 13
    Public Const DocAcq_NotaCreditoMovimentaMag As Integer = 14

    ''' <summary>
    ''' Codes 15 to 18 form the Confezionamento block. They follow on from code 14 without a gap.
    ''' </summary>
    Public Const DocAcq_AbilitaCaricoConfezionamento As Integer = 15
    Public Const DocAcq_LayoutEtichettaConfezionamento As Integer = 16
    Public Const DocAcq_NumEtichetteConfezionamento As Integer = 17
    Public Const DocAcq_StampanteEtichetteConfezionamento As Integer = 18
    Public Const DocAcq_GestPrezziVendPropagaPrezziVenditaTraCluster As Integer = 19

    ''' <summary>
    ''' These codes match ArticoliEtichette 1–7 name for name and number for number.
    ''' </summary>
    Public Const Inventario_TermCodTipoFile As Integer = 1
    Public Const Inventario_TermTracciatoCodCassaStart As Integer = 2
    Public Const Inventario_TermTracciatoCodCassaLenght As Integer = 3
    Public Const Inventario_TermTracciatoCodArtFornStart As Integer = 4
    Public Const Inventario_TermTracciatoCodArtFornLenght As Integer = 5
    Public Const Inventario_TermTracciatoQtaStart As Integer = 6
    Public Const Inventario_TermTracciatoQtaLenght As Integer = 7

    ''' <summary>
    ''' TrasfMerci NewRowComplexCode fields use Start and Lenght pairs: CodCassa 2/3, Qta 4/5,
    ''' QtaMisura 6/7 and CostoTotale 8/9. The decimal settings are QtaMisura 10 and CostoTotale 11.
    ''' CostoTotaleLordoIVA was given 14/15, after the unrelated codes 12 and 13.
    ''' </summary>
    Public Const TrasfMerci_EnableNewRowComplexCode As Integer = 1
    Public Const TrasfMerci_NewRowComplexCodeCodCassaStart As Integer = 2
    Public Const TrasfMerci_NewRowComplexCodeCodCassaLenght As Integer = 3
    Public Const TrasfMerci_NewRowComplexCodeQtaStart As Integer = 4
    Public Const TrasfMerci_NewRowComplexCodeQtaLenght As Integer = 5
    Public Const TrasfMerci_NewRowComplexCodeQtaMisuraStart As Integer = 6
    Public Const TrasfMerci_NewRowComplexCodeQtaMisuraLenght As Integer = 7
    Public Const TrasfMerci_NewRowComplexCodeCostoTotaleStart As Integer = 8
    Public Const TrasfMerci_NewRowComplexCodeCostoTotaleLenght As Integer = 9
    Public Const TrasfMerci_NewRowComplexCodeQtaMisuraDecimali As Integer = 10
    Public Const TrasfMerci_NewRowComplexCodeCostoTotaleDecimali As Integer = 11
    Public Const TrasfMerci_PrintLayout As Integer = 12
    Public Const TrasfMerci_CodTipoValorizzazione As Integer = 13

    Public Const TrasfMerci_NewRowComplexCodeCostoTotaleLordoIVAStart As Integer = 14
    Public Const TrasfMerci_NewRowComplexCodeCostoTotaleLordoIVALenght As Integer = 15
    Public Const TrasfMerci_AbilitaFatturazione As Integer = 16
    Public Const TrasfMerci_AbilitaImportOrdiniCliente As Integer = 17

    ''' <summary>
    ''' DocProd reuses DocAcq's GestPrezziVendArt names but with different numbers. Enabled,
    ''' Ricalcola, CodOrdinamento and VisualizzaTutti are 1, 2, 3 and 4 here, against 9, 1, 2 and 10
    ''' in DocAcq.
    ''' </summary>
    Public Const DocProd_GestPrezziVendArtEnabled As Integer = 1
    Public Const DocProd_GestPrezziVendArtRicalcolaPrezziVendArt As Integer = 2
    Public Const DocProd_GestPrezziVendArtCodOrdinamento As Integer = 3
    Public Const DocProd_GestPrezziVendArtVisualizzaTuttiArticoli As Integer = 4

    ''' <summary>
    ''' DocVend starts at 3 and has no codes 12, 14 or 15, so its 17 entries span the values 3 to
    ''' 22.
    ''' </summary>
    Public Const DocVend_IDClienteFattGenerico As Integer = 3
    Public Const DocVend_PrintLayoutDDT As Integer = 4
    Public Const DocVend_PrintLayoutFattAcc As Integer = 5
    Public Const DocVend_PrintLayoutFattDiff As Integer = 6
    Public Const DocVend_CausaleTrasportoDefaultDDT As Integer = 7
    Public Const DocVend_CausaleTrasportoDefaultFattAcc As Integer = 8
    Public Const DocVend_PrintNumCopie As Integer = 9
    Public Const DocVend_AutoGenNumPrefix As Integer = 10
    Public Const DocVend_PrintLayoutNotaCredito As Integer = 11
    Public Const DocVend_PrintLayoutResoMerci As Integer = 13
    Public Const DocVend_PrintLayoutPreventivo As Integer = 16
    Public Const DocVend_EnableNumFattDiff As Integer = 17
    Public Const DocVend_EnableEditInfoFatturaPA As Integer = 18
    Public Const DocVend_AutoGenNumLenght As Integer = 19
    Public Const DocVend_PrinterDeviceName As Integer = 20
    Public Const DocVend_ObbligoFattScontriniGiorno As Integer = 21
    Public Const DocVend_EnableEditInfoChiave As Integer = 22

    ''' <summary>
    ''' OrdiniCliente codes run from 1 to 19 without gaps.
    ''' </summary>
    Public Const OrdiniCliente_EnablePrintReceipt As Integer = 1
    Public Const OrdiniCliente_ReceiptPrinterComPort As Integer = 2
    ''' <summary>
    ''' The serial-port parameters of the receipt printer (ComPort, BaudRate, Parity, DataBit,
    ''' StopBits) take codes 2 to 6, and the device name and model codes follow at 7 to 9.
    ''' </summary>
    Public Const OrdiniCliente_ReceiptPrinterBaudRate As Integer = 3
    Public Const OrdiniCliente_ReceiptPrinterParity As Integer = 4
    Public Const OrdiniCliente_ReceiptPrinterDataBit As Integer = 5
    Public Const OrdiniCliente_ReceiptPrinterStopBits As Integer = 6
    Public Const OrdiniCliente_ReceiptPrinterDeviceName As Integer = 7
    Public Const OrdiniCliente_ReceiptPrinterCodModello As Integer = 8
    Public Const OrdiniCliente_ReceiptPrinterCodSottoModello As Integer = 9
    Public Const OrdiniCliente_NumberPrefix As Integer = 10
    Public Const OrdiniCliente_EnableRefreshTimer As Integer = 11
    Public Const OrdiniCliente_RefreshTimerInterval As Integer = 12
    Public Const OrdiniCliente_AutoGenDocSped As Integer = 13
    Public Const OrdiniCliente_EnableEmettiDDT As Integer = 14
    Public Const OrdiniCliente_EnableEmettiFattAcc As Integer = 15
    Public Const OrdiniCliente_EmettiDDTConfirm As Integer = 16
    Public Const OrdiniCliente_EmettiFattAccConfirm As Integer = 17
    Public Const OrdiniCliente_EmettiFattAccTrasmSDI As Integer = 18
    Public Const OrdiniCliente_EnableRigaArtDescrEdit As Integer = 19

    ''' <summary>
    ''' Vaire has two codes, 1 and 2.
    ''' </summary>
    Public Const Vaire_RegCassaEODAnomalieNumGG As Integer = 1
    Public Const Vaire_RegCassaEODAnomalieCheckInterval As Integer = 2

    Public Const WSInfoGestionali_InfoCtrlIncassiAddRiepilogoIVAFattScontrino As Integer = 1

    ''' <summary>
    ''' TPTouch codes run from 1 to 42 without gaps.
    ''' </summary>
    Public Const TPTouch_ShowJournal As Integer = 1
    Public Const TPTouch_PwdAdmin As Integer = 2
    ''' <summary>
    ''' The Hide flags for tenders are 3 to 8, 14 (Credito) and 40 (EComm). No Hide code is declared
    ''' for Contanti.
    ''' </summary>
    Public Const TPTouch_HideTenderBills As Integer = 3
    Public Const TPTouch_HideTenderCartaCredito As Integer = 4
    Public Const TPTouch_HideTenderAssegno As Integer = 5
    Public Const TPTouch_HideTenderBuoniPasto As Integer = 6
    Public Const TPTouch_HideTenderRientri As Integer = 7
    Public Const TPTouch_HideTenderBancomat As Integer = 8
    ''' <summary>
    ''' There are PrinterCode entries for Contanti, CartaCredito, Assegno, BuoniPasto, Bancomat (9
    ''' to 13) and Credito (15). None is declared for Bills or EComm.
    ''' </summary>
    Public Const TPTouch_TenderContantiPrinterCode As Integer = 9
    Public Const TPTouch_TenderCartaCreditoPrinterCode As Integer = 10
    Public Const TPTouch_TenderAssegnoPrinterCode As Integer = 11
    Public Const TPTouch_TenderBuoniPastoPrinterCode As Integer = 12
    Public Const TPTouch_TenderBancomatPrinterCode As Integer = 13
    Public Const TPTouch_HideTenderCredito As Integer = 14
    Public Const TPTouch_TenderCreditoPrinterCode As Integer = 15
    Public Const TPTouch_EODEnableReportIVA As Integer = 16
    Public Const TPTouch_CodTipoKB2Panel As Integer = 17
    ''' <summary>
    ''' The five header lines follow the rule Intestazione n = 17+n. That gives 18 and 19 here and
    ''' 20 to 22 after the blank line.
    ''' </summary>
    Public Const TPTouch_Intestazione1 As Integer = 18
    Public Const TPTouch_Intestazione2 As Integer = 19

    Public Const TPTouch_Intestazione3 As Integer = 20
    Public Const TPTouch_Intestazione4 As Integer = 21
    Public Const TPTouch_Intestazione5 As Integer = 22
    Public Const TPTouch_TPPosPath As Integer = 23
    Public Const TPTouch_EnableScontrinoCortesia As Integer = 24
    Public Const TPTouch_EnableScontrinoParlante As Integer = 25
    Public Const TPTouch_ScontrinoCortesiaAutomatico As Integer = 26
    Public Const TPTouch_FormVendArtSingolaVendita As Integer = 27

    'N.B. -1 tutto, 0 solo ultima, 1 a partire da 1 giorno fa, 2 a partire da 2 giorni fa etc...
    Public Const TPTouch_ReportDaUltimaChiusuraSerale As Integer = 28

    ''' <summary>
    ''' The NF receipt settings are split across the group: layout is 29, printer device is 30 and
    ''' number of copies is 38.
    ''' </summary>
    Public Const TPTouch_NFReceiptLayout As Integer = 29
    Public Const TPTouch_NFPrinterDeviceName As Integer = 30

    ''' <summary>
    ''' The Caption codes list the tenders in the same order as their PrinterCode codes, offset by
    ''' 22. Contanti, for example, is 9 → 31. The exception is Credito, whose printer code is 15 and
    ''' caption code 36.
    ''' </summary>
    Public Const TPTouch_TenderContantiCaption As Integer = 31
    Public Const TPTouch_TenderCartaCreditoCaption As Integer = 32
    Public Const TPTouch_TenderAssegnoCaption As Integer = 33
    Public Const TPTouch_TenderBuoniPastoCaption As Integer = 34
    Public Const TPTouch_TenderBancomatCaption As Integer = 35
    Public Const TPTouch_TenderCreditoCaption As Integer = 36

    ''' <summary>
    ''' The EOD report switches are scattered: ReportIVA is 16, ReportTender 37 and ReportReparti
    ''' 39.
    ''' </summary>
    Public Const TPTouch_EODEnableReportTender As Integer = 37

    Public Const TPTouch_NFNumCopie As Integer = 38

    Public Const TPTouch_EODEnableReportReparti As Integer = 39
    Public Const TPTouch_HideTenderEComm As Integer = 40

    ''' <summary>
    ''' Codes 41 and 42 are the highest TPTouch entries.
    ''' </summary>
    Public Const TPTouch_EnableLotteriaScontrini As Integer = 41
    Public Const TPTouch_EnableAnnulloScontrinoRT As Integer = 42

    ''' <summary>
    ''' TPTouch2 is a separate group from TPTouch, with its own numbering from 1 to 5, so
    ''' TPTouch2_DBServer and TPTouch_ShowJournal share the code 1.
    ''' </summary>
    Public Const TPTouch2_DBServer As Integer = 1
    Public Const TPTouch2_DBName As Integer = 2
    Public Const TPTouch2_DBUserName As Integer = 3
    Public Const TPTouch2_DBUserPwd As Integer = 4
    Public Const TPTouch2_TrasmScontriniSecondiAttesa As Integer = 5

    ''' <summary>
    ''' ServerCMD holds the address as code 1 and the port as code 2.
    ''' </summary>
    Public Const ServerCMD_Indirizzo As Integer = 1
    Public Const ServerCMD_Porta As Integer = 2

    ''' <summary>
    ''' PortaleWEB codes run from 1 to 9.
    ''' </summary>
    Public Const PortaleWEB_EnableOrdinePezzi As Integer = 1
    Public Const PortaleWEB_IDPVRiferimentoOrdini As Integer = 2
    Public Const PortaleWEB_Brand As Integer = 3
    Public Const PortaleWEB_DataConsegnaFormato As Integer = 4
    Public Const PortaleWEB_DataConsegnaGGOffset As Integer = 5
    Public Const PortaleWEB_DataConsegnaOraInizio As Integer = 6
    Public Const PortaleWEB_DataConsegnaOraFine As Integer = 7
    Public Const PortaleWEB_DataConsegnaIntervalloSlot As Integer = 8
    ''' <summary>
    ''' The MMOffset entry was placed at 9, after IntervalloSlot, rather than beside the GGOffset
    ''' entry (5), so the DataConsegna codes are 4 to 9 but not in related order.
    ''' </summary>
    Public Const PortaleWEB_DataConsegnaMMOffset As Integer = 9

End Module
End Namespace
