Namespace Sydadex.Base
''' <summary>
''' Every number below is stored in the Codice column, so values must stay unique across the whole
''' module. Changing a value loses the texts already saved under the old number, in every language.
''' A Const value is fixed into each project that uses it when that project is built, so a project
''' that is not rebuilt keeps reading the old number.
''' </summary>
Public Module LocStringsConst

    ''' <summary>
    ''' A text is found by CodLingua together with Codice, and Testo holds the text returned.
    ''' Renaming any of these columns in the database means changing the matching constant here.
    ''' </summary>
    Public Const TableName As String = "LocStrings"
    Public Const TableField_CodLingua As String = "CodLingua"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Testo As String = "Testo"

    ''' <summary>
    ''' These are declared As Long. Without it, values 1 to 6 would be Integer.
    ''' </summary>
    Public Const Generiche_MSG_ImportTerm As Long = 1

    ''' <summary>
    ''' Messaggio: Dati trasferiti correttamente.
    ''' </summary>
    Public Const Generiche_MSG_ImportTerm2 As Long = 2

    ''' <summary>
    ''' Errore in fase di acquisizione, contattare l'amministratore di sistema.
    ''' </summary>
    Public Const Generiche_ERR_ImportTerm3 As Long = 3

    ''' <summary>
    ''' Messaggio: Non ci sono dati da esportare.
    ''' </summary>
    Public Const Generiche_MSG_NoDataExport As Long = 4

    ''' <summary>
    ''' Messaggio: Creazione file Excel in corso...
    ''' </summary>
    Public Const Generiche_MSG_CreaFileExcel As Long = 5

    ''' <summary>
    ''' Errore: Errore durante la creazione del file Excel
    ''' </summary>
    Public Const Generiche_ERR_CreaFileExcel As Long = 6

    ''' <summary>
    ''' Read as twelve digits, this is 009000000001, so the generic column titles follow the same
    ''' layout with a leading 00 group. The generic messages 1 to 6 are 000000000001 to
    ''' 000000000006. The value is above the Integer maximum of 2147483647, so this constant is a
    ''' Long.
    ''' </summary>
    Public Const Generiche_GridCaption_Codice 			= 9000000001
    Public Const Generiche_GridCaption_Descrizione 		= 9000000002

    ''' <summary>
    ''' Every twelve-digit key has the same layout. The first two digits are shared by one group of
    ''' constants, and the third digit is 9 for GridCaption constants and 0 for the rest. The last
    ''' nine digits are a running number. For example, 400000000002 is the second message of group
    ''' 40 and 409000000002 is its second column title.
    ''' </summary>
    Public Const CercaCodArt_MSG_InsCodiceArt = 400000000001

    ''' <summary>
    ''' Messaggio: Codice articolo non trovato.
    ''' </summary>
    Public Const CercaCodArt_MSG_CodiceNonTrovato = 400000000002

    ''' <summary>
    ''' Messaggio: Acquisizione dati articolo...
    ''' </summary>
    Public Const Art_MSG_AcqDatiArt = 400000000004

    ''' <summary>
    ''' Messaggio: Selezionare un articolo e premere su Modifica per modificarne i dati 
    '''        oppure premere su Inserisci per aggiungere un articolo.
    ''' </summary>
    Public Const Art_MSG_SelArtEdit = 400000000005

    ''' <summary>
    ''' Messaggio: Selezionare un articolo per consultarne i dati 
    '''            oppure premere su Inserisci per aggiungere un articolo.
    ''' </summary>
    Public Const Art_MSG_SelArtRead = 400000000006

    ''' <summary>
    ''' Titoli delle colonne del Browse di articoli
    ''' </summary>
    Public Const Art_GridCaption_Codice 					= 409000000001
    Public Const Art_GridCaption_Descrizione 				= 409000000002
    Public Const Art_GridCaption_QtaConf 					= 409000000003
    Public Const Art_GridCaption_CodRepartoCassa 			= 409000000004
    Public Const Art_GridCaption_CodCategoria 				= 409000000005
    Public Const Art_GridCaption_CodClasse 					= 409000000006
    Public Const Art_GridCaption_CodSottoClasse 			= 409000000007
    Public Const Art_GridCaption_DescrCategoria 			= 409000000008
    Public Const Art_GridCaption_DescrClasse 				= 409000000009
    Public Const Art_GridCaption_DescrSottoClasse 			= 409000000010
    Public Const Art_GridCaption_UnitaMisuraConf 			= 409000000012
    Public Const Art_GridCaption_DescrRepartoCassa 			= 409000000013
    Public Const Art_GridCaption_DescrProduttore 			= 409000000014
    Public Const Art_GridCaption_PrezzoAcq 					= 409000000016
    Public Const Art_GridCaption_PrezzoVendIvato 			= 409000000017
    Public Const Art_GridCaption_DescrStato 				= 409000000018
    Public Const Art_GridCaption_DescrGruppoArt 			= 409000000021
    Public Const Art_GridCaption_UltimoCodiceCassa 			= 409000000022

    ''' <summary>
    ''' Titoli delle colonne del Browse di Art_PrzVend
    ''' </summary>
    Public Const ArtPrzVend_GridCaption_Descrizione 				= 409000000023
    Public Const ArtPrzVend_GridCaption_PrezzoAcq 					= 409000000024 '(+ costo aggiuntivo senza sconti) + sconto
    Public Const ArtPrzVend_GridCaption_PrezzoAcqIvato 				= 409000000025
    Public Const ArtPrzVend_GridCaption_DataModifica 				= 409000000026
    ''' <summary>
    ''' With a selling price of 10 and a purchase price of 8, this is (10 - 8) / 10 = 20%.
    ''' </summary>
    Public Const ArtPrzVend_GridCaption_PercMargine 				= 409000000027 '(Prz_Vendita - Prz_Acq) / Prz_Vend
    ''' <summary>
    ''' With the same prices, this is (10 - 8) / 8 = 25%. When both prices are positive and the
    ''' selling price exceeds the purchase price, this value is always higher than the margin.
    ''' </summary>
    Public Const ArtPrzVend_GridCaption_PercRicarico 				= 409000000028 '(Prz_Vendita - Prz_Acq) / Prz_Acq
    Public Const ArtPrzVend_GridCaption_PrezzoVendIvato 			= 409000000029
    ''' <summary>
    ''' Keys here are not in file order. The PrezzoVend keys take 097 to 101, and Codice and
    ''' DescrArt take 102 and 103, after the ArtDiBa blocks used 083 to 096. To pick a new key in
    ''' the 409 group, look for the highest value in the whole group, not the line above.
    ''' </summary>
    Public Const ArtPrzVend_GridCaption_PrezzoVend 					= 409000000097
    Public Const ArtPrzVend_GridCaption_PrezzoVendCons 				= 409000000030
    Public Const ArtPrzVend_GridCaption_PrezzoVendConsData 			= 409000000031
    Public Const ArtPrzVend_GridCaption_PercMargine2 				= 409000000032
    Public Const ArtPrzVend_GridCaption_PercRicarico2 				= 409000000033
    Public Const ArtPrzVend_GridCaption_PrezzoVend2 				= 409000000098
    Public Const ArtPrzVend_GridCaption_PrezzoVendIvato2 			= 409000000034
    Public Const ArtPrzVend_GridCaption_PercMargine3 				= 409000000035
    Public Const ArtPrzVend_GridCaption_PercRicarico3 				= 409000000036
    Public Const ArtPrzVend_GridCaption_PrezzoVend3 				= 409000000099
    Public Const ArtPrzVend_GridCaption_PrezzoVendIvato3 			= 409000000037
    Public Const ArtPrzVend_GridCaption_PercMargine4 				= 409000000038
    Public Const ArtPrzVend_GridCaption_PercRicarico4 				= 409000000039
    Public Const ArtPrzVend_GridCaption_PrezzoVend4 				= 409000000100
    Public Const ArtPrzVend_GridCaption_PrezzoVendIvato4 			= 409000000040
    Public Const ArtPrzVend_GridCaption_PercMargine5 				= 409000000041
    Public Const ArtPrzVend_GridCaption_PercRicarico5 				= 409000000042
    Public Const ArtPrzVend_GridCaption_PrezzoVend5 				= 409000000101
    Public Const ArtPrzVend_GridCaption_PrezzoVendIvato5 			= 409000000043
    Public Const ArtPrzVend_GridCaption_CodStatoAssortimento		= 409000000044
    Public Const ArtPrzVend_GridCaption_Codice 						= 409000000102
    Public Const ArtPrzVend_GridCaption_DescrArt 					= 409000000103

    ''' <summary>
    ''' Titoli delle colonne del Browse di Art_PV_Cont
    ''' </summary>
    Public Const ArtPVCont_GridCaption_CodPV						= 409000000045
    Public Const ArtPVCont_GridCaption_DescrPV						= 409000000046
    Public Const ArtPVCont_GridCaption_QtaGiacenzaIniziale			= 409000000047
    Public Const ArtPVCont_GridCaption_QtaMisuraGiacenzaIniziale	= 409000000048
    Public Const ArtPVCont_GridCaption_ValGiacenzaIniziale			= 409000000049
    Public Const ArtPVCont_GridCaption_QtaAcquistato				= 409000000050
    Public Const ArtPVCont_GridCaption_QtaMisuraAcquistato			= 409000000051
    Public Const ArtPVCont_GridCaption_ValAcquistato				= 409000000052
    Public Const ArtPVCont_GridCaption_QtaVenduto					= 409000000053
    Public Const ArtPVCont_GridCaption_QtaMisuraVenduto				= 409000000054
    Public Const ArtPVCont_GridCaption_ValVenduto					= 409000000055
    Public Const ArtPVCont_GridCaption_QuantitaImpegnata			= 409000000056
    Public Const ArtPVCont_GridCaption_QtaMisuraImpegnata			= 409000000057
    Public Const ArtPVCont_GridCaption_QtaGiacenza					= 409000000058
    Public Const ArtPVCont_GridCaption_QtaMisuraGiacenza			= 409000000059
    Public Const ArtPVCont_GridCaption_ValGiacenza					= 409000000060

    ''' <summary>
    ''' Titoli delle colonne dello storico per le categorie di prezzo
    ''' </summary>
    Public Const ArtStoricoPrzVend_GridCaption_DescrCausale 		= 409000000061
    Public Const ArtStoricoPrzVend_GridCaption_DescrClusterPrezzi 	= 409000000062
    Public Const ArtStoricoPrzVend_GridCaption_Data 				= 409000000063
    Public Const ArtStoricoPrzVend_GridCaption_PrezzoVendIvato 		= 409000000064
    Public Const ArtStoricoPrzVend_GridCaption_PrezzoVendIvato2 	= 409000000065
    Public Const ArtStoricoPrzVend_GridCaption_PrezzoVendIvato3 	= 409000000066
    Public Const ArtStoricoPrzVend_GridCaption_PrezzoVendIvato4 	= 409000000067
    Public Const ArtStoricoPrzVend_GridCaption_PrezzoVendIvato5 	= 409000000068

    ''' <summary>
    ''' Titoli delle colonne del Browse di Art_PV
    ''' </summary>
    Public Const ArtPV_GridCaption_CodPV 							= 409000000069
    Public Const ArtPV_GridCaption_DescrPV 							= 409000000070
    Public Const ArtPV_GridCaption_ScortaMin 						= 409000000071
    Public Const ArtPV_GridCaption_ScortaMax 						= 409000000072
    Public Const ArtPV_GridCaption_DataUltimoOrdine 				= 409000000073
    Public Const ArtPV_GridCaption_QtaUltimoOrdine 					= 409000000074
    Public Const ArtPV_GridCaption_ValUltimoOrdine 					= 409000000075
    Public Const ArtPV_GridCaption_CodFornOrd 						= 409000000076
    Public Const ArtPV_GridCaption_DescrFornOrd 					= 409000000077
    Public Const ArtPV_GridCaption_DataUltimoAcq 					= 409000000078
    Public Const ArtPV_GridCaption_QtaUltimoAcq 					= 409000000079
    Public Const ArtPV_GridCaption_ValultimoAcq 					= 409000000080
    Public Const ArtPV_GridCaption_CodFornAcq 						= 409000000081
    Public Const ArtPV_GridCaption_DescrFornAcq 					= 409000000082

    ''' <summary>
    ''' Titoli delle colonne del Browse di Art_DiBa
    ''' </summary>
    Public Const ArtDiBa_GridCaption_Codice 						= 409000000083
    Public Const ArtDiBa_GridCaption_Descrizione 					= 409000000084
    Public Const ArtDiBa_GridCaption_SiglaUM 						= 409000000085
    Public Const ArtDiBa_GridCaption_Quantita 						= 409000000086
    Public Const ArtDiBa_GridCaption_Tempo 							= 409000000087
    Public Const ArtDiBa_GridCaption_Nota 							= 409000000088

    ''' <summary>
    ''' Titoli delle colonne del Browse di Art_DiBaComposizione
    ''' </summary>
    Public Const ArtDiBaComponente_GridCaption_Quantita 			= 409000000089
    Public Const ArtDiBaComponente_GridCaption_Costo 				= 409000000090
    Public Const ArtDiBaComponente_GridCaption_FLFisso 				= 409000000091
    Public Const ArtDiBaComponente_GridCaption_Nota 				= 409000000092
    Public Const ArtDiBaComponente_GridCaption_SiglaUM 				= 409000000093
    Public Const ArtDiBaComponente_GridCaption_Descrizione 			= 409000000094
    Public Const ArtDiBaComponente_GridCaption_PercScarto 			= 409000000095
    Public Const ArtDiBaComponente_GridCaption_DescrTipo 			= 409000000096

    ''' <summary>
    ''' CodCassa uses group 50 and CodBilancia group 51 further down. Each has its own running
    ''' number starting at 001.
    ''' </summary>
    Public Const CercaCodCassa_MSG_IncCodiceCassa = 500000000001

    ''' <summary>
    ''' Messaggio: Codice cassa non trovato.
    ''' </summary>
    Public Const CercaCodCassa_MSG_CodiceCassaNonTrovato = 500000000002

    ''' <summary>
    ''' Titoli delle colonne del Browse dei codici di cassa di Art_CodCass
    ''' </summary>
    Public Const CodCassa_GridCaption_Codice 			= 509000000001
    Public Const CodCassa_GridCaption_Descrizione 		= 509000000002
    Public Const CodCassa_GridCaption_NumPezzi 			= 509000000003
    Public Const CodCassa_GridCaption_Prezzo 			= 509000000004
    Public Const CodCassa_GridCaption_ScontoVal 		= 509000000005
    Public Const CodCassa_GridCaption_ScontoPerc 		= 509000000006
    Public Const CodCassa_GridCaption_DataUltimaVend 	= 509000000007
    Public Const CodCassa_GridCaption_DescrTipo 		= 509000000008
    Public Const CodCassa_GridCaption_DescrStato 		= 509000000009
    Public Const CodCassa_GridCaption_PrezzoVendPVLocale = 509000000010

    ''' <summary>
    ''' Titoli delle colonne del Browse dei codici di bilancia di Art_CodBilancia
    ''' </summary>
    Public Const CodBilancia_GridCaption_Codice 			= 519000000001
    Public Const CodBilancia_GridCaption_CodTasto 			= 519000000002
    Public Const CodBilancia_GridCaption_Descrizione		= 519000000003
    Public Const CodBilancia_GridCaption_Prezzo 			= 519000000004
    Public Const CodBilancia_GridCaption_ScontoVal 			= 519000000005
    Public Const CodBilancia_GridCaption_GGConservazione	= 519000000006
    Public Const CodBilancia_GridCaption_CodLayout 			= 519000000007
    Public Const CodBilancia_GridCaption_Tara 				= 519000000008
    Public Const CodBilancia_GridCaption_FLTracciabilita 	= 519000000009
    Public Const CodBilancia_GridCaption_Varieta			= 519000000010
    Public Const CodBilancia_GridCaption_Origine			= 519000000011
    Public Const CodBilancia_GridCaption_Categoria			= 519000000012
    Public Const CodBilancia_GridCaption_Calibro			= 519000000013
    Public Const CodBilancia_GridCaption_Nota				= 519000000014
    Public Const CodBilancia_GridCaption_DescrStato 		= 519000000015
    Public Const CodBilancia_GridCaption_DescrTipo 		= 519000000016
    Public Const CodBilancia_GridCaption_DescrBancoBilancia	= 519000000017

    Public Const ArtFornCat_TXT_Title = 450000000001

    Public Const ArtFornCat_TXT_AssociatiForn = 450000000002

    Public Const ArtFornCat_TXT_TuttiArt = 450000000003

    ''' <summary>
    ''' Messaggio: Seleziona l'articolo e premi [Modifica] per modificarne i dati, 
    '''            [Cancella] per rimuoverne l'associazione col fornitore,
    '''            oppure [Associa] per associare nuovi articoli al fornitore corrente.
    ''' </summary>
    Public Const ArtFornCat_MSG_SelArt = 450000000004

    Public Const ArtFornCat_MSG_SelArtMultiSel = 450000000005

    ''' <summary>
    ''' CercaArtForn continues the ArtFornCat running number in group 45, taking 006 to 008, rather
    ''' than starting its own sequence.
    ''' </summary>
    Public Const CercaArtForn_MSG_SelectForn = 450000000006

    ''' <summary>
    ''' Messaggio: Inserisci un codice articolo fornitore da cercare.
    ''' </summary>
    Public Const CercaArtForn_MSG_InsCodArtForn = 450000000007

    ''' <summary>
    ''' Messaggio: codice artcolo fornitore'{0}' non trovato.
    ''' </summary>
    Public Const CercaArtForn_MSG_CodArtFornNonTrovato = 450000000008

    Public Const ArtFornCat_GridCaption_CodiceCassa = 459000000001
    Public Const ArtFornCat_GridCaption_CodArt = 459000000002
    Public Const ArtFornCat_GridCaption_CodArtForn = 459000000003
    Public Const ArtFornCat_GridCaption_CodRepartoCassa = 459000000004
    Public Const ArtFornCat_GridCaption_DescrRepartoCassa = 459000000005
    Public Const ArtFornCat_GridCaption_Descrizione = 459000000006
    Public Const ArtFornCat_GridCaption_SiglaUnitaMisuraConf = 459000000007
    Public Const ArtFornCat_GridCaption_QtaConf = 459000000008
    Public Const ArtFornCat_GridCaption_PrezzoAcq = 459000000009
    Public Const ArtFornCat_GridCaption_PrezzoVend = 459000000010
    Public Const ArtFornCat_GridCaption_DataVariazione = 459000000012
    Public Const ArtFornCat_GridCaption_FLOrdinabile = 459000000013
    Public Const ArtFornCat_GridCaption_PrezzoListino = 459000000014
    Public Const ArtFornCat_GridCaption_DescrTipoPrezzoListino = 459000000015

    ''' <summary>
    ''' ArtForn, ArtFornPV and ArtFornPrzListino continue the ArtFornCat column-title sequence in
    ''' group 459, from 016 up to 041, instead of starting again at 001.
    ''' </summary>
    Public Const ArtForn_GridCaption_CodForn = 459000000016
    Public Const ArtForn_GridCaption_DescrForn = 459000000017
    Public Const ArtForn_GridCaption_CodArtForn = 459000000018
    Public Const ArtForn_GridCaption_FLattivo = 459000000020

    Public Const ArtFornPV_GridCaption_FLOrdinabile = 459000000021
    Public Const ArtFornPV_GridCaption_DataNPO = 459000000022
    Public Const ArtFornPV_GridCaption_CodDepositoForn = 459000000023
    Public Const ArtFornPV_GridCaption_DescrDepositoForn = 459000000024
    Public Const ArtFornPV_GridCaption_CodPV = 459000000025
    Public Const ArtFornPV_GridCaption_DescrPV = 459000000026

    Public Const ArtFornPrzListino_GridCaption_CodForn = 459000000027
    Public Const ArtFornPrzListino_GridCaption_DescrForn = 459000000028
    Public Const ArtFornPrzListino_GridCaption_CodArtForn = 459000000029
    Public Const ArtFornPrzListino_GridCaption_CodClusterPrezzi = 459000000030
    Public Const ArtFornPrzListino_GridCaption_DescrTipo = 459000000032
    Public Const ArtFornPrzListino_GridCaption_Prezzo = 459000000033
    Public Const ArtFornPrzListino_GridCaption_DataInizioValidita = 459000000034
    Public Const ArtFornPrzListino_GridCaption_DataFineValidita = 459000000035
    Public Const ArtFornPrzListino_GridCaption_CostoAggVal = 459000000036
    Public Const ArtFornPrzListino_GridCaption_CostoAggPerc = 459000000037
    Public Const ArtFornPrzListino_GridCaption_ScontoVal = 459000000038
    Public Const ArtFornPrzListino_GridCaption_ScontoPerc = 459000000039
    Public Const ArtFornPrzListino_GridCaption_Nota = 459000000041

    ''' <summary>
    ''' Messaggio di avviso: modifica documento
    ''' </summary>
    Public Const DocAcq_MSG_Edit = 810000000001

    ''' <summary>
    ''' Messaggio di avviso: visualizza documento
    ''' </summary>
    Public Const DocAcq_MSG_Read = 810000000002

    ''' <summary>
    ''' Messaggio di avviso: cancella documento
    ''' </summary>
    Public Const DocAcq_MSG_Del = 810000000003

    ''' <summary>
    ''' Messaggio di conferma: sei sicuro di voler cancellare questo documento?
    ''' </summary>
    Public Const DocAcq_QST_Del = 810000000004

    ''' <summary>
    ''' Messaggio: documento cancellato correttamente
    ''' </summary>
    Public Const DocAcq_MSG_DelEnd = 810000000005

    ''' <summary>
    ''' Messaggio: il documento non può essere cancellato dal sistema, contattare l'amministratore.
    ''' </summary>
    Public Const DocAcq_MSG_NoDel = 810000000006

    ''' <summary>
    ''' Messaggio di avviso: importazione documento
    ''' </summary>
    Public Const DocAcq_MSG_Import = 810000000007

    ''' <summary>
    ''' Messaggio di warning: prima di andare avanti devi selezionare l'operazione per il documento da importare
    ''' </summary>
    Public Const DocAcq_MSG_ImportDescrOp = 810000000008

    ''' <summary>
    ''' Messaggio di avviso: importazione documento terminata con successo
    ''' </summary>
    Public Const DocAcq_MSG_ImportEnd = 810000000009

    Public Const DocAcq_MSG_FornObbligatorio = 810000000011
    Public Const DocAcq_MSG_PVObbligatorio = 810000000012

    ''' <summary>
    ''' Errore in fase di importazione del file, contattare l'amministratore di sistema e 
    '''       correggere in seguito il file prima di ripetere il processo di importazione.
    ''' </summary>
    Public Const DocAcq_ERR_Import = 810000000018

    ''' <summary>
    ''' Riga in cui il LoadDoc ha riscontrato un errore nella determinazione del tipo documento
    ''' </summary>
    Public Const DocAcq_ERR_TipoDoc = 810000000019

    ''' <summary>
    ''' Riga in cui il LoadDoc ha riscontrato un errore nella determinazione del numero del documento
    ''' </summary>
    Public Const DocAcq_ERR_NumDoc = 810000000020

    ''' <summary>
    ''' Riga in cui il LoadDoc ha riscontrato un errore nella determinazione della data del documento
    ''' </summary>
    Public Const DocAcq_ERR_DataDoc = 810000000021

    ''' <summary>
    ''' Riga in cui il LoadDoc ha riscontrato un errore nella determinazione della data movimento del documento
    ''' </summary>
    Public Const DocAcq_ERR_DataMovDoc = 810000000022

    ''' <summary>
    ''' Riga in cui il LoadDoc ha riscontrato che il documento è gia presente nel db e lo salta
    ''' </summary>
    Public Const DocAcq_ERR_DuplicateDoc = 810000000023

    ''' <summary>
    ''' Messaggio: documento salvato correttamente.
    ''' </summary>
    Public Const DocAcq_MSG_DocSalvato = 810000000024

    ''' <summary>
    ''' Messaggio di avviso: Esportazione in EXCEL...
    ''' </summary>
    Public Const DocAcq_MSG_ExportExcel = 810000000025

    ''' <summary>
    ''' Messaggio di errore: Errore in fase di esportazione in excel
    ''' </summary>
    Public Const DocAcq_ERR_ExportExcel = 810000000026

    Public Const DocAcq_TXT_ExportExcel = 810000000027

    Public Const DocAcq_TXT_ExportExcel2 = 810000000028

    Public Const DocAcq_TXT_ExportExcel3 = 810000000029

    ''' <summary>
    ''' Messaggio di errore: Errore in fase di stampa documento
    ''' </summary>
    Public Const DocAcq_ERR_PrintDoc = 810000000030
    Public Const DocAcq_ERR_PrintDoc2 = 810000000031
    Public Const DocAcq_ERR_PrintDoc3 = 810000000032

    ''' <summary>
    ''' The 810 running number is shared with the DocAcqRiga and DocAcqElenco constants below.
    ''' DocAcqRiga holds 013 to 017, between DocAcq's 012 and 018, so check a new key against all
    ''' three prefixes.
    ''' </summary>
    Public Const DocAcq_MSG_MustSave = 810000000033

    ''' <summary>
    ''' Messaggio di avviso: modifica riga documento
    ''' </summary>
    Public Const DocAcqRiga_MSG_Edit = 810000000013

    ''' <summary>
    ''' Messaggio di avviso: cancella riga documento
    ''' </summary>
    Public Const DocAcqRiga_MSG_Del = 810000000014

    ''' <summary>
    ''' Messaggio di conferma: sei sicuro di voler cancellare questa riga?
    ''' </summary>
    Public Const DocAcqRiga_QST_Del = 810000000015
    Public Const DocAcqRiga_QST_Del2 = 810000000016

    Public Const DocAcqRiga_ERR_AddRow = 810000000017

    Public Const DocAcqRiga_ERR_CodArtForn = 810000000036
    Public Const DocAcqRiga_ERR_PezziCartone = 810000000037
    Public Const DocAcqRiga_ERR_Quantita = 810000000038
    Public Const DocAcqRiga_ERR_QtaMisura = 810000000039
    Public Const DocAcqRiga_ERR_CostoArt = 810000000040
    Public Const DocAcqRiga_ERR_ArtNONAssociato = 810000000041
    Public Const DocAcqRiga_ERR_Descrizione = 810000000042
    Public Const DocAcqRiga_ERR_Valore = 810000000043

    ''' <summary>
    ''' Messaggio: Prima di procedere con l'aggiunta di 
    ''' una riga nel documento è necessario selezionare un documento.
    ''' </summary>
    Public Const DocAcqElenco_MSG_SelDoc = 810000000047


    ''' <summary>
    ''' These column titles share running numbers with the 810 messages above. Only the third digit
    ''' keeps them apart, for example 819000000001 and 810000000001.
    ''' </summary>
    Public Const DocAcq_GridCaption_DescrTipo 		         = 819000000001
    Public Const DocAcq_GridCaption_DescrStato 		         = 819000000002
    Public Const DocAcq_GridCaption_Numero 			         = 819000000003
    Public Const DocAcq_GridCaption_Data 			         = 819000000004
    Public Const DocAcq_GridCaption_FLMultiFornitore         = 819000000005
    Public Const DocAcq_GridCaption_FLTrasmesso 	         = 819000000006
    Public Const DocAcq_GridCaption_DataTrasmissione         = 819000000007
    Public Const DocAcq_GridCaption_CodPV                    = 819000000008
    Public Const DocAcq_GridCaption_CodForn                  = 819000000009
    Public Const DocAcq_GridCaption_DescrPV                  = 819000000010
    Public Const DocAcq_GridCaption_DescrForn                = 819000000011
    Public Const DocAcq_GridCaption_Imponibile	             = 819000000012
    Public Const DocAcq_GridCaption_Imposta 	             = 819000000013
    Public Const DocAcq_GridCaption_Totale 			         = 819000000014
    Public Const DocAcq_GridCaption_FLMultiForn 	         = 819000000015
    Public Const DocAcq_GridCaption_QtaConf 			     = 819000000020
    Public Const DocAcq_GridCaption_Costo 			         = 819000000027
    Public Const DocAcq_GridCaption_CostoAggVal 			 = 819000000028
    Public Const DocAcq_GridCaption_CostoAggPerc 			 = 819000000029
    Public Const DocAcq_GridCaption_ScontoVal			     = 819000000030
    Public Const DocAcq_GridCaption_ScontoPerc			     = 819000000031
    Public Const DocAcq_GridCaption_ScontoMerce			     = 819000000032
    Public Const DocAcq_GridCaption_FLOmaggio			     = 819000000038
    Public Const DocAcq_GridCaption_CodRepartoCassa			 = 819000000045
    Public Const DocAcq_GridCaption_CodCategoria	         = 819000000046
    Public Const DocAcq_GridCaption_CodClasse		         = 819000000047
    Public Const DocAcq_GridCaption_CodSottoClasse		     = 819000000048
    Public Const DocAcq_GridCaption_FLStampaEtichettaScaffale = 819000000057
    Public Const DocAcq_GridCaption_FLStampaEtichettaProdotto = 819000000058
    Public Const DocAcq_GridCaption_NumRigaListino            = 819000000059
    Public Const DocAcq_GridCaption_CostoUnitarioNettoSconti  = 819000000061


    Public Const DocVend_RigaNotaImportDoc = 850000000001

#Region "TPTouch"

    ''' <summary>
    ''' Every fourteen-digit key has the same layout. It starts with 9000 here, 9002 for TPPosMenu,
    ''' 9003 for TPPosLabel and 9004 for the MSG_ block after them, followed by a ten-digit running
    ''' number. For example, TPTouch_MSG_SequenzaErrata is 9000 followed by 0000000002.
    ''' </summary>
    Public Const TPTouch_MSG_OpNonAmmessa = 90000000000001
    Public Const TPTouch_MSG_SequenzaErrata = 90000000000002
    Public Const TPTouch_MSG_ValNonAmmesso = 90000000000003

    Public Const TPTouch_TXT_ScontoPercArt = 90000000000004
    Public Const TPTouch_TXT_ScontoValArt = 90000000000005
    Public Const TPTouch_TXT_ScontoValSubtot = 90000000000006
    Public Const TPTouch_TXT_ScontoPercSubtot = 90000000000007
    Public Const TPTouch_TXT_NPezzi = 90000000000008
    Public Const TPTouch_TXT_Transazione = 90000000000009
    Public Const TPTouch_TXT_DataScFisc = 90000000000010
    Public Const TPTouch_TXT_SubTotale = 90000000000011
    Public Const TPTouch_TXT_CassaChiusa = 90000000000012

    Public Const TPTouch_TXT_AperturaOperatore = 90000000000013
    Public Const TPTouch_TXT_ChiusuraOperatore = 90000000000014
    Public Const TPTouch_ERR_CodePwdErrati = 90000000000015

    Public Const TPTouch_TXT_OperatoreAttivo = 90000000000016

    Public Const TPTouch_TXT_CassaAperta = 90000000000017
    Public Const TPTouch_ERR_QtaMisuraTroppiDecimali = 90000000000018
    Public Const TPTouch_ERR_ArticoloNonTrovato = 90000000000019
    Public Const TPTouch_ERR_ArticoloSenzaPrzVend = 90000000000020
    Public Const TPTouch_ERR_ArticoloNonVendibile = 90000000000021
    Public Const TPTouch_ERR_RigaVendNonTrovata = 90000000000022
    Public Const TPTouch_TXT_Reso = 90000000000023
    Public Const TPTouch_TXT_InizioReso = 90000000000024
    Public Const TPTouch_TXT_FineReso = 90000000000025
    Public Const TPTouch_ERR_ScontrinoNonTrovato = 90000000000026
    Public Const TPTouch_TXT_ClienteFatt = 90000000000027
    Public Const TPTouch_TXT_Totale = 90000000000028
    Public Const TPTouch_TXT_Resto = 90000000000029
    Public Const TPTouch_TXT_Rientri = 90000000000030
    Public Const TPTouch_ERR_ImportoPagNonAmmesso = 90000000000031
    Public Const TPTouch_TXT_AnnulloScontrino = 90000000000032
    Public Const TPTouch_TXT_ScontrinoAnnullato = 90000000000033

    Public Const TPTouch_TXT_SospendiScontrino = 90000000000034
    Public Const TPTouch_TXT_ScontrinoSospeso = 90000000000035
    Public Const TPTouch_TXT_Tender_Contanti = 90000000000036
    Public Const TPTouch_TXT_Tender_CartaCredito = 90000000000037
    Public Const TPTouch_TXT_Tender_Assegno = 90000000000038
    Public Const TPTouch_TXT_Tender_BuoniPasto = 90000000000039
    Public Const TPTouch_TXT_Tender_Credito = 90000000000040
    ''' <summary>
    ''' This key is 044 although it sits among 036 to 041. Numeric order and file order differ
    ''' throughout this region: 042 comes further down and 056 to 061 come before 062. The highest
    ''' value in the 9000 group is 093.
    ''' </summary>
    Public Const TPTouch_TXT_Tender_Rientri = 90000000000044
    Public Const TPTouch_TXT_Pagamento = 90000000000041

    Public Const TPTouch_TXT_Modificatori = 90000000000043
    Public Const TPTouch_TXT_Mod_ScontoPercArt = 90000000000056
    Public Const TPTouch_TXT_Mod_ScontoValArt = 90000000000057
    Public Const TPTouch_TXT_Mod_ScontoPercSubTot = 90000000000058
    Public Const TPTouch_TXT_Mod_ScontoValSubTot = 90000000000059
    Public Const TPTouch_TXT_Mod_Reso = 90000000000060

    Public Const TPTouch_TXT_FunzioniOperatore = 90000000000061

    Public Const TPTouch_TXT_Operatore = 90000000000042
    Public Const TPTouch_TXT_Correttore = 90000000000045
    Public Const TPTouch_TXT_VisualizzaPrezzo = 90000000000046
    Public Const TPTouch_TXT_ApriCassetto = 90000000000047
    Public Const TPTouch_TXT_Spegni = 90000000000048
    Public Const TPTouch_TXT_OrdineCliente = 90000000000049
    Public Const TPTouch_TXT_Fattura = 90000000000050
    Public Const TPTouch_TXT_CercaArticolo = 90000000000051
    Public Const TPTouch_TXT_ChiusuraFiscale = 90000000000052
    Public Const TPTouch_TXT_RiprendiScontrino = 90000000000053
    Public Const TPTouch_TXT_CercaClienteFatt = 90000000000054
    Public Const TPTouch_TXT_ScontrinoCortesia = 90000000000055

    Public Const TPTouch_TXT_InfoScontrinoParlante = 90000000000062
    Public Const TPTouch_TXT_Pezzi = 90000000000063
    Public Const TPTouch_TXT_TotaleVendite = 90000000000064
    Public Const TPTouch_TXT_TotaleRientri = 90000000000065
    Public Const TPTouch_MSG_PasswordAmministrativa = 90000000000066
    Public Const TPTouch_TXT_ConfermaEOD = 90000000000067
    Public Const TPTouch_TXT_PasswordErrata = 90000000000068
    Public Const TPTouch_TXT_ChiudereOperatore = 90000000000069
    Public Const TPTouch_ERR_ScontrinoNoRigheVend = 90000000000070
    Public Const TPTouch_TXT_Cliente = 90000000000071

    Public Const TPTouch_TXT_Correzione = 90000000000074

    Public Const TPTouch_TXT_ArticoliMaster = 90000000000075

    Public Const TPTouch_TXT_CambiaImportoRiga = 90000000000076
    Public Const TPTouch_MSG_CambiaImportoRiga = 90000000000077

    Public Const TPTouch_TXT_Categorie = 90000000000078
    Public Const TPTouch_TXT_InfoFinanziarie = 90000000000079
    Public Const TPTouch_TXT_PasswordAmministrativa = 90000000000080

    Public Const TPTouch_TXT_RistampaUltimoScontrino = 90000000000081
    Public Const TPTouch_TXT_CodiceLotteriaScontrini = 90000000000082

    Public Const TPTouch_TXT_InitPrinter = 90000000000083
    Public Const TPTouch_TXT_CoperchioStampanteAperto = 90000000000084
    Public Const TPTouch_TXT_RotoloCartaEsaurito = 90000000000085
    Public Const TPTouch_TXT_GiornaleFondoEsaurito = 90000000000086
    Public Const TPTouch_TXT_ErroreGenerico = 90000000000087
    Public Const TPTouch_TXT_StampanteScollegata = 90000000000088

    Public Const TPTouch_TXT_NumeroChiusuraErrato = 90000000000089
    Public Const TPTouch_TXT_NumeroScontrinoErrato = 90000000000090
    Public Const TPTouch_TXT_DataScontrinoErrata = 90000000000091
    Public Const TPTouch_TXT_ScontrinoGiaAnnullato = 90000000000092
    Public Const TPTouch_TXT_ScontrinoNonAnnullabile = 90000000000093

#End Region

#Region "TPPosMenu"

    ''' <summary>
    ''' This region uses the 9002 group, with running numbers from 0000000001 to 0000000115.
    ''' </summary>
    Public Const TPPosMenu_TXT_Base = 90020000000001
    Public Const TPPosMenu_TXT_AlberoMerc = 90020000000003
    Public Const TPPosMenu_TXT_AliquoteIVA = 90020000000004
    Public Const TPPosMenu_TXT_GruppiArticoli = 90020000000005
    Public Const TPPosMenu_TXT_ComposizioniArticoli = 90020000000006
    Public Const TPPosMenu_TXT_ProvenienzeArticoli = 90020000000007

    Public Const TPPosMenu_TXT_ClientiFatt = 90020000000008
    Public Const TPPosMenu_TXT_Produttori = 90020000000009
    Public Const TPPosMenu_TXT_Fornitori = 90020000000010
    Public Const TPPosMenu_TXT_SchemiPagamentoFornitore = 90020000000011

    Public Const TPPosMenu_TXT_EOD_Casse = 90020000000012
    Public Const TPPosMenu_TXT_Casse = 90020000000013
    Public Const TPPosMenu_TXT_Bilance = 90020000000014
    Public Const TPPosMenu_TXT_RepartiCassa = 90020000000015
    Public Const TPPosMenu_TXT_Cassieri = 90020000000016
    Public Const TPPosMenu_TXT_InitialLoadCasse = 90020000000017
    Public Const TPPosMenu_TXT_BanchiBilancia = 90020000000018
    Public Const TPPosMenu_TXT_InitialLoadBilance = 90020000000019

    Public Const TPPosMenu_TXT_Produzione = 90020000000020
    Public Const TPPosMenu_TXT_RepartiProduzione = 90020000000021
    Public Const TPPosMenu_TXT_MagazziniProduzione = 90020000000022
    Public Const TPPosMenu_TXT_OperatoriProduzione = 90020000000023
    Public Const TPPosMenu_TXT_ComponentiDistintaBase = 90020000000024
    Public Const TPPosMenu_TXT_AssortimentoMagProd = 90020000000025

    Public Const TPPosMenu_TXT_ManageArt = 90020000000026
    Public Const TPPosMenu_TXT_LayoutEtichette = 90020000000027
    Public Const TPPosMenu_TXT_Articoli = 90020000000028
    Public Const TPPosMenu_TXT_FastInsArt = 90020000000029
    Public Const TPPosMenu_TXT_MergeArt = 90020000000030
    Public Const TPPosMenu_TXT_ArtsNonTrattati = 90020000000031
    Public Const TPPosMenu_TXT_TPTermImportVarPrz = 90020000000032
    Public Const TPPosMenu_TXT_Offerte = 90020000000033
    Public Const TPPosMenu_TXT_GestPrzVendListinoForn = 90020000000034
    Public Const TPPosMenu_TXT_VarArt = 90020000000035
    Public Const TPPosMenu_TXT_GiacenzeArtPuntiVendita = 90020000000036

    Public Const TPPosMenu_TXT_Docs = 90020000000037
    Public Const TPPosMenu_TXT_Inventari = 90020000000038
    Public Const TPPosMenu_TXT_DocProduzione = 90020000000039
    Public Const TPPosMenu_TXT_DocRettifica = 90020000000040
    Public Const TPPosMenu_TXT_DocTrasfMerci = 90020000000041
    Public Const TPPosMenu_TXT_DocOrdini = 90020000000042
    Public Const TPPosMenu_TXT_DocAcquisto = 90020000000045
    Public Const TPPosMenu_TXT_DocAcq_DDT_Fatture_Resi_NoteCredito = 90020000000046
    Public Const TPPosMenu_TXT_ScadenzarioPagamentiFornitore = 90020000000047
    Public Const TPPosMenu_TXT_DocVendita = 90020000000048
    Public Const TPPosMenu_TXT_DocVend_DDT_Fatture = 90020000000049
    Public Const TPPosMenu_TXT_Scontrini = 90020000000050
    Public Const TPPosMenu_TXT_TPTermImportDoc = 90020000000051

    Public Const TPPosMenu_TXT_Fidelity = 90020000000052
    Public Const TPPosMenu_TXT_RaccolteFidelity = 90020000000053
    Public Const TPPosMenu_TXT_ClientiFidelity = 90020000000054
    Public Const TPPosMenu_TXT_FidelityCards = 90020000000055

    Public Const TPPosMenu_TXT_Reports = 90020000000056
    Public Const TPPosMenu_TXT_EtichetteScaffale = 90020000000057
    Public Const TPPosMenu_TXT_EtichetteProdotto = 90020000000058
    Public Const TPPosMenu_TXT_ReportMagazzino = 90020000000059
    Public Const TPPosMenu_TXT_ReportVendite = 90020000000060
    Public Const TPPosMenu_TXT_ReporFidelity = 90020000000061
    Public Const TPPosMenu_TXT_Exports = 90020000000062
    Public Const TPPosMenu_TXT_ExportInfoscan = 90020000000063
    Public Const TPPosMenu_TXT_ExportVenditeArtMargine = 90020000000064

    Public Const TPPosMenu_TXT_ShowHistoryVersion = 90020000000065
    Public Const TPPosMenu_TXT_DocVend = 90020000000066
    Public Const TPPosMenu_TXT_DocAcq = 90020000000067

    Public Const TPPosMenu_TXT_NewRowArticolo = 90020000000069
    Public Const TPPosMenu_TXT_NewRowValorizzata = 90020000000070
    Public Const TPPosMenu_TXT_NewRowNota = 90020000000071
    Public Const TPPosMenu_TXT_NewRowNewArt = 90020000000076
    Public Const TPPosMenu_TXT_Save = 90020000000079
    Public Const TPPosMenu_TXT_PrintDoc = 90020000000080
    Public Const TPPosMenu_TXT_ImportDoc = 90020000000082
    Public Const TPPosMenu_TXT_ExportExcel = 90020000000083
    Public Const TPPosMenu_TXT_Chiudi = 90020000000084
    Public Const TPPosMenu_TXT_Import = 90020000000085
    Public Const TPPosMenu_TXT_SelectAll = 90020000000086
    Public Const TPPosMenu_TXT_InvertSelect = 90020000000087
    Public Const TPPosMenu_TXT_UnselectAll = 90020000000088
    Public Const TPPosMenu_TXT_Conferma = 90020000000089
    Public Const TPPosMenu_TXT_Select = 90020000000090
    Public Const TPPosMenu_TXT_NewDDT = 90020000000092
    Public Const TPPosMenu_TXT_NewFattAccompagnatoria = 90020000000093
    Public Const TPPosMenu_TXT_NewFatturaDifferita = 90020000000094
    Public Const TPPosMenu_TXT_NewResoMerce = 90020000000095
    Public Const TPPosMenu_TXT_NewNotaCredito = 90020000000096
    Public Const TPPosMenu_TXT_Copia = 90020000000100
    Public Const TPPosMenu_TXT_Aggiorna = 90020000000101
    Public Const TPPosMenu_TXT_GeneraEAN = 90020000000102
    Public Const TPPosMenu_TXT_GeneraPLUBreve = 90020000000103
    Public Const TPPosMenu_TXT_NewEAN = 90020000000104
    Public Const TPPosMenu_TXT_NewPLU = 90020000000105
    Public Const TPPosMenu_TXT_NewBilanciaImporto = 90020000000106
    Public Const TPPosMenu_TXT_NewBilanciaPeso = 90020000000107
    Public Const TPPosMenu_TXT_NewEANCartone = 90020000000108
    Public Const TPPosMenu_TXT_NewAlfa = 90020000000109
    Public Const TPPosMenu_TXT_NewPremioFidelity = 90020000000110
    Public Const TPPosMenu_TXT_Set = 90020000000111

    Public Const TPPosMenu_TXT_GestPrzVend = 90020000000112
    Public Const TPPosMenu_TXT_RepartiStatistici = 90020000000113
    Public Const TPPosMenu_TXT_SchemiPagamentoClienteFatt = 90020000000114
    Public Const TPPosMenu_TXT_SchemiPAgamento = 90020000000115

#End Region

#Region "TPPosLabel"

    ''' <summary>
    ''' This region uses the 9003 group, with running numbers from 0000000011 to 0000000132.
    ''' </summary>
    Public Const TPPosLabel_TXT_NumDoc = 90030000000011
    Public Const TPPosLabel_TXT_TipoDoc = 90030000000012
    Public Const TPPosLabel_TXT_DataDoc = 90030000000013
    Public Const TPPosLabel_TXT_StatoDoc = 90030000000014
    Public Const TPPosLabel_TXT_CodiceArt = 90030000000015
    Public Const TPPosLabel_TXT_CodiceCassa = 90030000000016
    Public Const TPPosLabel_TXT_CodArtForn = 90030000000018
    Public Const TPPosLabel_TXT_Codifiche = 90030000000026
    Public Const TPPosLabel_TXT_Classificazioni = 90030000000027
    Public Const TPPosLabel_TXT_Associazioni = 90030000000028
    Public Const TPPosLabel_TXT_CeDi = 90030000000029
    Public Const TPPosLabel_TXT_Pagamento = 90030000000030
    Public Const TPPosLabel_TXT_DataMov = 90030000000033
    Public Const TPPosLabel_TXT_Stato = 90030000000034
    Public Const TPPosLabel_TXT_DocRif = 90030000000036
    Public Const TPPosLabel_TXT_CostoAggVal = 90030000000037
    Public Const TPPosLabel_TXT_CostoAggPerc = 90030000000038
    Public Const TPPosLabel_TXT_ScontoVal = 90030000000039
    Public Const TPPosLabel_TXT_Valore = 90030000000041
    Public Const TPPosLabel_TXT_Percentuale = 90030000000042
    Public Const TPPosLabel_TXT_TestataDocumento = 90030000000044
    Public Const TPPosLabel_TXT_Merce = 90030000000047
    Public Const TPPosLabel_TXT_CostiSconti = 90030000000048
    Public Const TPPosLabel_TXT_SpeseTrasp = 90030000000049
    Public Const TPPosLabel_TXT_UnitaMisuraAcq = 90030000000054
    Public Const TPPosLabel_TXT_Costo = 90030000000057
    Public Const TPPosLabel_TXT_ScontoMerce = 90030000000058
    Public Const TPPosLabel_TXT_Omaggio = 90030000000059
    Public Const TPPosLabel_TXT_CostoNetto = 90030000000060

    Public Const TPPosLabel_TXT_Annulla = 90030000000063
    Public Const TPPosLabel_TXT_Articolo = 90030000000064
    Public Const TPPosLabel_TXT_DaVerificate = 90030000000065
    Public Const TPPosLabel_TXT_NonTrattato = 90030000000066
    Public Const TPPosLabel_TXT_Codice = 90030000000067
    Public Const TPPosLabel_TXT_Pagina = 90030000000069

    Public Const TPPosLabel_TXT_CloseProgramConfirm = 90030000000072
    Public Const TPPosLabel_TXT_Ordinamento = 90030000000073
    Public Const TPPosLabel_TXT_GruppoArt = 90030000000074
    Public Const TPPosLabel_TXT_Articoli = 90030000000075
    Public Const TPPosLabel_TXT_NonTrattati = 90030000000076
    Public Const TPPosLabel_TXT_DocumentiMag = 90030000000077
    Public Const TPPosLabel_TXT_DocumentoMag = 90030000000078
    Public Const TPPosLabel_TXT_RigaDocArt = 90030000000079
    Public Const TPPosLabel_TXT_RigaDocVal = 90030000000080
    Public Const TPPosLabel_TXT_RigaDocNota = 90030000000081
    Public Const TPPosLabel_TXT_DocAcqList = 90030000000082
    Public Const TPPosLabel_TXT_DescrBreve = 90030000000083
    Public Const TPPosLabel_TXT_Caratteristiche = 90030000000084
    Public Const TPPosLabel_TXT_Posizionamento = 90030000000085
    Public Const TPPosLabel_TXT_Stagionalita = 90030000000086
    Public Const TPPosLabel_TXT_UnitaMisuraConf = 90030000000087
    Public Const TPPosLabel_TXT_QtaConf = 90030000000088
    Public Const TPPosLabel_TXT_Composizione = 90030000000089
    Public Const TPPosLabel_TXT_Provenienza = 90030000000090
    Public Const TPPosLabel_TXT_EvidenziaDocAcq = 90030000000091
    Public Const TPPosLabel_TXT_LayoutEtichette = 90030000000092
    Public Const TPPosLabel_TXT_LayoutEtichettaNormali = 90030000000093
    Public Const TPPosLabel_TXT_LayoutEtichettaOfferte = 90030000000094
    Public Const TPPosLabel_TXT_LayoutEtichettaProdotto = 90030000000095


    Public Const TPPosLabel_TXT_DescrEtichettaLinea1 = 90030000000096
    Public Const TPPosLabel_TXT_DescrEtichettaLinea2 = 90030000000097

    Public Const TPPosLabel_TXT_OpzioniVend = 90030000000098
    Public Const TPPosLabel_TXT_ImpostaPrezzo = 90030000000099
    Public Const TPPosLabel_TXT_ImpostaQuantita = 90030000000100
    Public Const TPPosLabel_TXT_ResoConsentito = 90030000000101
    Public Const TPPosLabel_TXT_ScontiSubtotale = 90030000000102
    Public Const TPPosLabel_TXT_Scontabile = 90030000000103
    Public Const TPPosLabel_TXT_ObbligoCodAccessorio = 90030000000104
    Public Const TPPosLabel_TXT_FinalizzaScontrino = 90030000000105
    Public Const TPPosLabel_TXT_EseguiScript = 90030000000106


    Public Const TPPosLabel_TXT_Generale = 90030000000107
    Public Const TPPosLabel_TXT_Vendita = 90030000000108
    Public Const TPPosLabel_TXT_CodiciVendita = 90030000000109
    Public Const TPPosLabel_TXT_Acquisto = 90030000000110
    Public Const TPPosLabel_TXT_Magazzino = 90030000000111
    Public Const TPPosLabel_TXT_ECommerce = 90030000000112
    Public Const TPPosLabel_TXT_DistintaBase = 90030000000113
    Public Const TPPosLabel_TXT_TipoVendArt = 90030000000114
    Public Const TPPosLabel_TXT_Prezzi = 90030000000116
    Public Const TPPosLabel_TXT_StoricoPrezziVend = 90030000000117
    Public Const TPPosLabel_TXT_CodiciBilancia = 90030000000118
    Public Const TPPosLabel_TXT_CodiciCassa = 90030000000119
    Public Const TPPosLabel_TXT_AssociazioniForn = 90030000000120
    Public Const TPPosLabel_TXT_InfoApprovigionamento = 90030000000123
    Public Const TPPosLabel_TXT_ContatoriMagazzino = 90030000000124
    Public Const TPPosLabel_TXT_Attivo = 90030000000125
    Public Const TPPosLabel_TXT_ECommQtaWarning = 90030000000126
    Public Const TPPosLabel_TXT_ECommQtaEsclusione = 90030000000127
    Public Const TPPosLabel_TXT_DescrEstesa = 90030000000128
    Public Const TPPosLabel_TXT_StatoAssortimento = 90030000000129
    Public Const TPPosLabel_TXT_GridInfoEtichettaProdTitle = 90030000000130
    Public Const TPPosLabel_TXT_NumPezzi = 90030000000131

    Public Const TPPosLabel_TXT_IngredientiAllergeniLotti = 90030000000132


#End Region

    ''' <summary>
    ''' This block uses the 9004 group of fourteen-digit keys, so these MSG_ constants are Long. The
    ''' MSG_ constants in the Messaggi region are eight-digit Integers.
    ''' </summary>
    Public Const MSG_SelGruppoArt = 90040000000001

    Public Const MSG_SelCodCassaEdit = 90040000000002
    Public Const MSG_SelCodCassaDel = 90040000000003
    Public Const MSG_CodCassaDelConfirm = 90040000000004
    Public Const MSG_CodCassaDelAlreadySet = 90040000000005
    Public Const MSG_CodCassaDel = 90040000000006
    Public Const MSG_CodCassaDel2 = 90040000000007

    Public Const MSG_SelCodBilanciaEdit = 90040000000008
    Public Const MSG_SelCodBilanciaDel = 90040000000009
    Public Const MSG_CodBilanciaDelConfirm = 90040000000010
    Public Const MSG_CodBilanciaDelAlreadySet = 90040000000011
    Public Const MSG_CodBilanciaDel = 90040000000012
    Public Const MSG_CodBilanciaDel2 = 90040000000013

    Public Const MSG_SelArtFornEdit = 90040000000014
    Public Const MSG_SelArtFornDel = 90040000000015
    Public Const MSG_ArtFornDelConfirm = 90040000000016
    Public Const MSG_ArtFornDel = 90040000000017
    Public Const MSG_ScortaMinErrata = 90040000000018

    Public Const MSG_SelDiBaEdit = 90040000000019
    Public Const MSG_SelDiBaDel = 90040000000020
    Public Const MSG_DiBaDelConfirm = 90040000000021
    Public Const MSG_DiBaDel = 90040000000022

    Public Const MSG_SelECommImg = 90040000000023
    Public Const MSG_SelECommImgDel = 90040000000024

    Public Const MSG_ArtModificheNonSalvate = 90040000000025

    Public Const MSG_CodArtRequired = 90040000000026
    Public Const MSG_CodArtNonUnivoco = 90040000000027
    Public Const MSG_DescrArtObbligatoria = 90040000000028
    Public Const MSG_UMConfRequired = 90040000000029
    Public Const MSG_ArtIVARequired = 90040000000030
    Public Const MSG_ArtRepCassaRequired = 90040000000031
    Public Const MSG_ArtNonTrattato = 90040000000032
    ''' <summary>
    ''' This key, 90040000000033, is a different row from MSG_InfoDatiSalvati (20000004) in the
    ''' Messaggi region. The two names fetch separate texts.
    ''' </summary>
    Public Const MSG_DatiSalvati = 90040000000033

    ''' <summary>
    ''' Every eight-digit key has the same layout. It starts with 1 for Label_, 2 for the MSG_ block
    ''' in the Messaggi region, 3 for TXT_DescrListaClientiFid and 4 for DBString, followed by a
    ''' seven-digit running number. Because eight-, twelve- and fourteen-digit keys differ in
    ''' length, the families can never collide with each other.
    ''' </summary>
    Public Const Label_Utente = 10000001
    Public Const Label_Password = 10000002
    Public Const Label_Conferma = 10000003
    Public Const Label_Codice = 10000004
    Public Const Label_Cognome = 10000005
    Public Const Label_Nome = 10000006
    Public Const Label_DataNascita = 10000007
    Public Const Label_PuntoVendita = 10000008
    Public Const Label_DataUltimaSpesa = 10000009
    Public Const Label_Stato = 10000010
    Public Const Label_Categoria = 10000011
    Public Const Label_Circuito = 10000012
    Public Const Label_TesseraMadre = 10000013
    Public Const Label_Filtro = 10000014
    Public Const Label_Modifica = 10000015
    Public Const Label_Sostituisci = 10000016
    Public Const Label_PuntiManuali = 10000017
    Public Const Label_ExportExcel = 10000018
    Public Const Label_Chiudi = 10000019
    Public Const Label_Raccolta = 10000020
    Public Const Label_Accumulatore = 10000021
    Public Const Label_Casse = 10000022
    Public Const Label_DataPrimaSpesa = 10000023
    Public Const Label_SaldoInterno = 10000024
    Public Const Label_SaldoManuale = 10000025
    ''' <summary>
    ''' This name contains an accented letter. The file must be saved in an encoding that keeps it,
    ''' and callers must spell it the same way.
    ''' </summary>
    Public Const Label_SaldoCircolarità = 10000026
    Public Const Label_SaldoPrenotati = 10000027
    Public Const Label_SaldoUtilizzati = 10000028
    Public Const Label_SaldoTotale = 10000029
    Public Const Label_TitoloPagFidelityTessere = 10000030
    Public Const Label_CodiceTessera = 10000031
    Public Const Label_Applica = 10000032
    Public Const Label_Pulisci = 10000033
    Public Const Label_Creazione = 10000034
    Public Const Label_Emissione = 10000035
    Public Const Label_Scadenza = 10000036
    Public Const Label_Salva = 10000037
    Public Const Label_VecchiaTessera = 10000038
    Public Const Label_NuovaTessera = 10000039
    Public Const Label_PrimaSpesa = 10000040
    Public Const Label_UltimaSpesa = 10000041
    Public Const Label_Punti = 10000042
    Public Const Label_CAPResidenza = 10000043
    Public Const Label_CittaResidenza = 10000044
    Public Const Label_TitoloCliente = 10000045
    Public Const Label_TitoloPagFidelityClienti = 10000046
    Public Const Label_Nuovo = 10000047
    Public Const Label_Cancella = 10000048
    Public Const Label_Sesso = 10000049
    Public Const Label_StatoCivile = 10000050
    Public Const Label_Istruzione = 10000051
    Public Const Label_Professione = 10000052
    Public Const Label_NumTel = 10000053
    Public Const Label_NumTelMobile = 10000054
    Public Const Label_EMail = 10000055
    Public Const Label_Residenza = 10000056
    Public Const Label_Nascita = 10000057
    Public Const Label_Citta = 10000058
    Public Const Label_Prov = 10000059
    Public Const Label_CAP = 10000060
    Public Const Label_Indirizzo = 10000061
    Public Const Label_Data = 10000062
    Public Const Label_Nota = 10000063
    Public Const Label_Associa = 10000064
    ''' <summary>
    ''' A constant written without As takes the type of its literal. An eight-digit value fits in
    ''' Integer, so Label_Associa above is an Integer while this one is a Long. Both widen to a Long
    ''' parameter without a cast.
    ''' </summary>
    Public Const Label_Dissocia As Long = 10000065
    Public Const Label_Cliente = 10000066
    Public Const Label_Tessera = 10000067
    Public Const Label_SostituzioneTessera = 10000068
    Public Const Label_Si = 10000069
    Public Const Label_No = 10000070
    Public Const Label_Descrizione = 10000071
    Public Const Label_DataInizio = 10000072
    Public Const Label_DataFine = 10000073
    Public Const Label_Indietro = 10000074
    Public Const Label_Avanti = 10000075
    Public Const Label_EstrattoContoTessera = 10000076
    Public Const Label_ClientiCrescitaFlessione = 10000077
    Public Const Label_TessereAttivePeriodo = 10000078
    ''' <summary>
    ''' Visual Basic ignores case in names, so this is the same identifier as Label_Inizio. Adding a
    ''' constant with that spelling would clash with it.
    ''' </summary>
    Public Const label_Inizio = 10000079
    Public Const label_Fine = 10000080
    Public Const Label_TitoloPagReports = 10000081
    Public Const Label_NessunaTesseraAssociata = 10000082
    Public Const Label_Consensi = 10000083

    Public Const Label_Tessere = 10000084
    Public Const Label_Clienti = 10000085
    Public Const Label_PanieriArticoli = 10000086
    Public Const Label_ListeClienti = 10000087

    Public Const Label_TenderECommerce = 10000088
    Public Const Label_DescrStato = 10000089
    Public Const Label_Numero = 10000090
    ''' <summary>
    ''' From here to Label_Aliquota every Label_ key is declared As Long. A new eight-digit key
    ''' written without As would be an Integer.
    ''' </summary>
    Public Const Label_Imponibile As Long = 10000091
    Public Const Label_Imposta As Long = 10000092
    Public Const Label_Totale As Long = 10000093
    Public Const Label_Ordini As Long = 10000094
    Public Const Label_NuovoOrdine As Long = 10000095
    Public Const Label_OrdineNumeroDel As Long = 10000096
    Public Const Label_Stampa As Long = 10000097
    Public Const Label_AliquotaIVA As Long = 10000098
    Public Const Label_QtaImballo As Long = 10000099
    Public Const Label_Prezzo As Long = 10000100
    Public Const Label_SiglaUnitaMisura As Long = 10000101
    Public Const Label_Quantita As Long = 10000102
    Public Const Label_QtaMisura As Long = 10000103
    Public Const Label_Classe As Long = 10000104
    Public Const Label_SottoClasse As Long = 10000105
    Public Const Label_CodiceCassa As Long = 10000106
    Public Const Label_Reparto As Long = 10000107
    Public Const Label_SoloArticoliOrdinabili As Long = 10000108
    Public Const Label_ScontoPerc As Long = 10000109
    Public Const Label_PrezzoNetto As Long = 10000110
    Public Const Label_Destinazione As Long = 10000111
    Public Const Label_DataConsegna As Long = 10000112
    Public Const Label_QtaGiacenza As Long = 10000113
    Public Const Label_QtaMisuraGiacenza As Long = 10000114
    Public Const Label_PuntiVendita As Long = 10000115
    Public Const Label_Visualizza As Long = 10000116
    Public Const Label_DescrClusterPrezzi As Long = 10000117
    Public Const Label_ModelloCasse As Long = 10000118
    Public Const Label_DescrModelloBilance As Long = 10000119
    Public Const Label_PartitaIVA As Long = 10000120
    Public Const Label_CodiceFiscale As Long = 10000121
    Public Const Label_RagioneSociale As Long = 10000122
    Public Const Label_Nominativo As Long = 10000123
    Public Const Label_Telefono As Long = 10000124
    Public Const Label_NumArt As Long = 10000125
    Public Const Label_DocVend_Ordini As Long = 10000126
    Public Const Label_DocAcq_Ordini As Long = 10000127
    Public Const Label_CodArtForn As Long = 10000128
    Public Const Label_DescrArtForn As Long = 10000129
    Public Const Label_DescrCategoria As Long = 10000130
    Public Const Label_DescrClasse As Long = 10000131
    Public Const Label_DescrSottoClasse As Long = 10000132
    Public Const Label_DescrRepartoCassa As Long = 10000133
    Public Const Label_DescrProduttore As Long = 10000134
    Public Const Label_CodLetturaTerm As Long = 10000135
    Public Const Label_CodArtCasse As Long = 10000136
    Public Const Label_Confezione As Long = 10000137
    Public Const Label_CostoNetto As Long = 10000138
    Public Const Label_QtaGiacenzaDepositi As Long = 10000139
    Public Const Label_QtaMisuraGiacenzaDepositi As Long = 10000140
    Public Const Label_SiglaUnitaMisuraAcq As Long = 10000142
    Public Const Label_Importo As Long = 10000143
    Public Const Label_Ordinabile As Long = 10000144
    Public Const Label_OrdineDeposito As Long = 10000145
    Public Const Label_CodFornUltimoAcq As Long = 10000146
    Public Const Label_DescrFornUltimoAcq As Long = 10000147
    Public Const Label_DataUltimoAcq As Long = 10000148
    Public Const Label_QtaUltimoAcq As Long = 10000149
    Public Const Label_ValUltimoAcq As Long = 10000150
    Public Const Label_CostoUnitarioUltimoAcq As Long = 10000151
    Public Const Label_OrdiniFornitore As Long = 10000152
    Public Const Label_Ordine As Long = 10000153
    Public Const Label_OrdineMF As Long = 10000154
    Public Const Label_CodArt As Long = 10000155
    Public Const Label_PLUBilancia As Long = 10000156
    Public Const Label_Produttore As Long = 10000157
    Public Const Label_Fornitore As Long = 10000158
    Public Const Label_OrdineFornitore As Long = 10000159
    Public Const Label_CodMercato As Long = 10000160
    Public Const Label_NuovaRiga As Long = 10000161
    Public Const Label_ModificaRiga As Long = 10000162
    Public Const Label_CancellaRiga As Long = 10000163
    Public Const Label_NuovaRigaArt_CodArt As Long = 10000164
    Public Const Label_NuovaRigaArt_CodArtCassa As Long = 10000165
    Public Const Label_NuovaRigaArt_CodArtForn As Long = 10000166
    Public Const Label_NuovaRigaArt_Catalogo As Long = 10000167
    Public Const Label_ImportTerm As Long = 10000168
    Public Const Label_ImportTerm2 As Long = 10000169
    Public Const Label_Trasmetti As Long = 10000170
    Public Const Label_Verifica As Long = 10000171
    Public Const Label_Lista As Long = 10000172
    Public Const Label_RepartoCassa As Long = 10000173
    Public Const Label_Merceologico As Long = 10000174
    Public Const Label_PiedeDocumento As Long = 10000175
    Public Const Label_Totali As Long = 10000176
    Public Const Label_Aliquota As Long = 10000177

    Public Const Label_TitoloPagPanieriArt = 10000178

#Region "Messaggi"

    ''' <summary>
    ''' Dati Errore.
    ''' </summary>
    Public Const Label_Errore = 10000179

    Public Const Label_Warning = 10000180
    Public Const Label_Informazione = 10000181
    Public Const Label_Destinazioni = 10000182
    Public Const Label_Ora = 10000183
    Public Const Label_Consegna = 10000184
    ''' <summary>
    ''' The Messaggi region begins with Label_ keys 10000179 to 10000185, which continue the Label_
    ''' sequence, not the 2000 sequence. 10000185 is the highest Label_ value in this module.
    ''' </summary>
    Public Const Label_DocDescr = 10000185

    ''' <summary>
    ''' Messaggio: Utente o password errata.
    ''' </summary>
    Public Const MSG_ErrUtentePassword = 20000001

    ''' <summary>
    ''' Messaggio: Effettuo la login. Attendere prego.
    ''' </summary>
    Public Const MSG_LoginWaitMsg = 20000002

    ''' <summary>
    ''' Messaggio: Seleziona una tessera e premi [Modifica]
    ''' </summary>
    Public Const MSG_WarnSelTessFidEdit = 20000003

    ''' <summary>
    ''' Messaggio: Dati salvati correttamente
    ''' </summary>
    Public Const MSG_InfoDatiSalvati = 20000004

    ''' <summary>
    ''' Messaggio: Tessera sostituita correttamente
    ''' </summary>
    Public Const MSG_InfoTesseraSostituita = 20000005

    ''' <summary>
    ''' Messaggio: Si è verificato un errore generico
    ''' </summary>
    Public Const MSG_ErrGenerico = 20000006

    ''' <summary>
    ''' Messaggio: Codice vecchia tessera deve essere valorizzato
    ''' </summary>
    Public Const MSG_ErrOldCardEmpty = 20000007

    ''' <summary>
    ''' Messaggio: Codice nuova tessera deve essere valorizzato
    ''' </summary>
    Public Const MSG_ErrNewCardEmpty = 20000008

    ''' <summary>
    ''' Messaggio: Codice vecchia tessera uguale al codice nuova tessera
    ''' </summary>
    Public Const MSG_ErrSameCardCode = 20000009

    ''' <summary>
    ''' Messaggio: Codice vecchia tessera non trovato
    ''' </summary>
    Public Const MSG_ErrCardCodeNotFound = 20000010

    ''' <summary>
    ''' Messaggio: Codice vecchia tessera disabilitato
    ''' </summary>
    Public Const MSG_ErrOldCardDisabled = 20000011

    ''' <summary>
    ''' Messaggio: Codice nuova tessera disabilitato
    ''' </summary>
    Public Const MSG_ErrNewCardDisabled = 20000012

    ''' <summary>
    ''' Messaggio: Codice vecchia tessera non appartenente al cliente attuale
    ''' </summary>
    Public Const MSG_ErrNotSameIDCliente = 20000013

    ''' <summary>
    ''' Messaggio: Tessere incrociate
    ''' </summary>
    Public Const MSG_ErrCardsCrossReference = 20000014

    ''' <summary>
    ''' Messaggio: Codice Tessera deve essere valorizzato
    ''' </summary>
    Public Const MSG_ErrCodiceTesseraVuoto = 20000015

    ''' <summary>
    ''' Messaggio: La Tessera selezionata non risulta attiva
    ''' </summary>
    Public Const MSG_ErrManualPointsTesseraNonAttiva = 20000016

    ''' <summary>
    ''' Messaggio: L'operazione è stata eseguita correttamente
    ''' </summary>
    Public Const MSG_InfoOperazioneEseguita = 20000017

    ''' <summary>
    ''' Messaggio: Il valore punti non è corretto
    ''' </summary>
    Public Const MSG_ErrManualPointsValorePuntiErrato = 20000018

    ''' <summary>
    ''' Messaggio: Raccolta o Tipo Accumulatore non correttamente indicato.
    ''' </summary>
    Public Const MSG_ErrManualPointsIDAccumulatoreErrato = 20000019

    ''' <summary>
    ''' Messaggio: Punto Vendita non correttamente indicato.
    ''' </summary>
    Public Const MSG_ErrManualPointsIDPVErrato = 20000020

    ''' <summary>
    ''' Messaggio: E' necessario indicare il Nome del Cliente.
    ''' </summary>
    Public Const MSG_ErrNomeClienteObbligatorio = 20000021

    ''' <summary>
    ''' Messaggio: E' necessario indicare il Cognome del Cliente.
    ''' </summary>
    Public Const MSG_ErrCognomeClienteObbligatorio = 20000022

    ''' <summary>
    ''' Messaggio: Numero di Telefono non corretto.
    ''' </summary>
    Public Const MSG_ErrFormatoTelefonoErrato = 20000023

    ''' <summary>
    ''' Messaggio: Formato Indirizzo EMail non corretto.
    ''' </summary>
    Public Const MSG_ErrFormatoEMailErrato = 20000024

    ''' <summary>
    ''' Messaggio: Seleziona un cliente e premi [Modifica]
    ''' </summary>
    Public Const MSG_WarnSelClienteFidEdit = 20000025

    ''' <summary>
    ''' Messaggio: Seleziona una raccolta di Fidelity
    ''' </summary>
    Public Const MSG_ErrSelRaccoltaFid = 20000026

    ''' <summary>
    ''' Messaggio: Codice non trovato
    ''' </summary>
    Public Const MSG_ErrCodNonTrovato = 20000027

    ''' <summary>
    ''' Messaggio: La tessera risulta già correttamente associata al Cliente.
    ''' </summary>
    Public Const MSG_ErrTessGiaAssociataCliente = 20000028

    ''' <summary>
    ''' Messaggio: La tessera risulta associata ad un altro Cliente.
    ''' </summary>
    Public Const MSG_ErrTessAssociataAltroCliente = 20000029

    ''' <summary>
    ''' Messaggio: Seleziona una o più tessere e premi [Dissocia]
    ''' </summary>
    Public Const MSG_WarnSelTessFidRemove = 20000030

    ''' <summary>
    ''' Messaggio: La/e tessera/e risulta/no essere associata/e al Cliente. Vuoi procedere con la dissociazione?
    ''' </summary>
    Public Const MSG_ConfirmTessFidRemove = 20000031

    ''' <summary>
    ''' Messaggio: Seleziona un cliente e premi [Cancella].
    ''' </summary>
    Public Const MSG_WarnSelClienteFidDel = 20000032

    ''' <summary>
    ''' Messaggio: La riga risulta selezionata e non sarà modificabile. Vuoi procedere con la cancellazione?
    ''' </summary>
    Public Const MSG_ConfirmClienteFidDel = 20000033

    ''' <summary>
    ''' Messaggio: Seleziona una tessera.
    ''' </summary>
    Public Const MSG_RptWizardCardCodeInfo = 20000034

    ''' <summary>
    ''' Messaggio: Seleziona una raccolta.
    ''' </summary>
    Public Const MSG_RptWizardRaccolteFidInfo = 20000035

    ''' <summary>
    ''' Messaggio: Seleziona uno o più punti vendita.
    ''' </summary>
    Public Const MSG_FiltroPuntiVenditaInfo = 20000036

    ''' <summary>
    ''' Messaggio: Seleziona l'intervallo di date come Inizio e Fine.
    ''' </summary>
    Public Const MSG_RptWizardDoubleDateIntervalInfo = 20000037

    ''' <summary>
    ''' Messaggio: Nessun punto vendita selezionato.
    ''' </summary>
    Public Const MSG_ErrSelPuntoVendita = 20000038

    ''' <summary>
    ''' Messaggio: Data non corretta.
    ''' </summary>
    Public Const MSG_ErrDataNonCorretta = 20000039

    ''' <summary>
    ''' Messaggio: Seleziona l'intervallo di date come Inizio e Fine.
    ''' </summary>
    Public Const MSG_FiltroIntervalloDateInfo = 20000040

    ''' <summary>
    ''' Messaggio: Seleziona l'intervallo di valori del filtro. Uno o entrambi i valori dovranno essere impostati.
    ''' </summary>
    Public Const MSG_RptWizardValueIntervalInfo = 20000041

    ''' <summary>
    ''' Messaggio: Il valore deve essere Numerico.
    ''' </summary>
    Public Const MSG_ErrValNumericoErrato = 20000042

    ''' <summary>
    ''' Messaggio: E' necessario indicare il Numero di Telefono Mobile del Cliente.
    ''' </summary>
    Public Const MSG_ErrNumTelMobileObbligatorio = 20000043

    ''' <summary>
    ''' Messaggio: Il Numero di Telefono Mobile del Cliente risulta associato ad un altro Cliente.
    ''' </summary>
    Public Const MSG_ErrNumTelMobileAssociatoAltroCliente = 20000044

    ''' <summary>
    ''' Messaggio: E' necessario indicare l'Indirizzo EMail del Cliente.
    ''' </summary>
    Public Const MSG_ErrIndirizzoEMailObbligatorio = 20000045

    ''' <summary>
    ''' Messaggio: L'Indirizzo EMail del Cliente risulta associato ad un altro Cliente.
    ''' </summary>
    Public Const MSG_ErrIndirizzoEMailAssociatoAltroCliente = 20000046

    ''' <summary>
    ''' Messaggio: Seleziona un ordine e premi [Modifica].
    ''' </summary>
    Public Const MSG_WarnSelOrdineEdit = 20000047

    ''' <summary>
    ''' Messaggio: Ci sono delle modifiche sull'ordine non salvate! 
    ''' </summary>
    Public Const MSG_WarnOrdineModificheNonSalvate = 20000048

    ''' <summary>
    ''' Messaggio: Inserire una quantità di articoli maggiore di zero
    ''' </summary>
    Public Const MSG_ErrQtaOrdine = 20000049

    ''' <summary>
    ''' Messaggio: Inserire una data consegna
    ''' </summary>
    Public Const MSG_ErrDataConsOrdine = 20000050

    ''' <summary>
    ''' Messaggio: Articolo non disponibile!
    ''' </summary>
    Public Const MSG_ErrArtOrdGiacInsufficiente = 20000051

    ''' <summary>
    ''' Messaggio: Seleziona un Punto Vendita e premi [Cancella]
    ''' </summary>
    Public Const MSG_WarnSelPVCancellare = 20000052

    ''' <summary>
    ''' Messaggio: Seleziona un Punto Vendita e premi [Guarda]
    ''' </summary>
    Public Const MSG_WarnSelPVConsultare = 20000053

    ''' <summary>
    ''' Messaggio: Seleziona un Punto Vendita e premi [Modifica]
    ''' </summary>
    Public Const MSG_WarnSelPVModificare = 20000054

    ''' <summary>
    ''' Messaggio: Non e' possibile cancellare un Punto Vendita se risultano delle giacenze o se ci sono documenti associati!
    ''' </summary>
    Public Const MSG_ErrImpossibileCancellarePV = 20000055

    ''' <summary>
    ''' Messaggio: Confermi di voler cancellare il Punto Vendita?
    ''' </summary>
    Public Const MSG_WarnConfirmCancellarePV = 20000056


    ''' <summary>
    ''' Messaggio: Seleziona un Panierei di articoli e premi [Modifica],
    '''            [Guarda] per consultare o [Cancella] per eliminarlo 
    '''            oppure "Inserisci" per aggiungere nuovi codici.
    ''' </summary>
    Public Const MSG_WarnSelPaniereArtEdit = 20000057

    ''' <summary>
    ''' Messaggio: Codice Obbligatorio.
    ''' </summary>
    Public Const MSG_ErrCodiceObbligatorio = 20000058

    ''' <summary>
    ''' Messaggio: Descrizione Obbligatoria.
    ''' </summary>
    Public Const MSG_ErrDescrizioneObbligatoria = 20000059

    ''' <summary>
    ''' Messaggio: Codice non univoco.
    ''' </summary>
    Public Const MSG_ErrCodiceNonUnivoco = 20000060

    ''' <summary>
    ''' Messaggio: Dato obbligatorio.
    ''' </summary>
    Public Const MSG_ErrCodiceVuoto = 20000061

    ''' <summary>
    ''' Messaggio: Articolo gia associato.
    ''' </summary>
    Public Const MSG_ErrArtGiaAssociato = 20000062

    ''' <summary>
    ''' Messaggio: Seleziona un Panierei di articoli e premi [Modifica],
    '''            [Guarda] per consultare o [Cancella] per eliminarlo 
    '''            oppure "Inserisci" per aggiungere nuovi codici.
    ''' </summary>
    Public Const MSG_WarnSelPaniereArtDel = 20000063

    ''' <summary>
    ''' Messaggio: Vuoi procedere a eliminare il paniere?
    ''' </summary>
    Public Const MSG_ConfirmPaniereArtDel = 20000064

    ''' <summary>
    ''' 20000070 is the highest value in the 2000 message sequence.
    ''' </summary>
    Public Const MSG_WarnSelArtRemove = 20000065
    Public Const MSG_ConfirmArtRemove = 20000066
    Public Const MSG_ErrSelClienteFattDest = 20000067
    Public Const MSG_ErrConfermaOrdineVuoto = 20000068
    Public Const MSG_ErrDataConsegnaNonCorretta = 20000069
    Public Const MSG_ErrOraConsegnaNonCorretta = 20000070

#End Region

#Region "TXT_DescrCondizione"

    ''' <summary>
    ''' Clienti associati a una specifica Raccolta
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo1 = 30000001

    ''' <summary>
    ''' Clienti associati a specifici Punti Vendita 
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo2 = 30000002

    ''' <summary>
    ''' Clienti associati a uno specifico Stato tessera
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo3 = 30000003

    ''' <summary>
    ''' Clienti associati a una specifica Categoria tessera
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo4 = 30000004

    ''' <summary>
    ''' Clienti associati a una specifica Tessera Madre
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo5 = 30000005
    ''' <summary>
    ''' For every TipoN constant in this region, the key is 30000000 + N. For example, Tipo10 is
    ''' 30000010.
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo6 = 30000006
    Public Const TXT_DescrListaClientiFidCondizioneTipo7 = 30000007
    Public Const TXT_DescrListaClientiFidCondizioneTipo8 = 30000008
    Public Const TXT_DescrListaClientiFidCondizioneTipo9 = 30000009
    ''' <summary>
    ''' Clienti con valore PuntiManuali uguale a
    ''' </summary>
    Public Const TXT_DescrListaClientiFidCondizioneTipo10 = 30000010
    Public Const TXT_DescrListaClientiFidCondizioneTipo11 = 30000011
    Public Const TXT_DescrListaClientiFidCondizioneTipo12 = 30000012
    Public Const TXT_DescrListaClientiFidCondizioneTipo13 = 30000013
    Public Const TXT_DescrListaClientiFidCondizioneTipo14 = 30000014
    Public Const TXT_DescrListaClientiFidCondizioneTipo15 = 30000015
    Public Const TXT_DescrListaClientiFidCondizioneTipo16 = 30000016
    Public Const TXT_DescrListaClientiFidCondizioneTipo17 = 30000017
    Public Const TXT_DescrListaClientiFidCondizioneTipo18 = 30000018
    Public Const TXT_DescrListaClientiFidCondizioneTipo19 = 30000019
    Public Const TXT_DescrListaClientiFidCondizioneTipo20 = 30000020
    Public Const TXT_DescrListaClientiFidCondizioneTipo21 = 30000021
    Public Const TXT_DescrListaClientiFidCondizioneTipo22 = 30000022
    Public Const TXT_DescrListaClientiFidCondizioneTipo23 = 30000023

#End Region

#Region "DB String"

    Public Const DBString_DescrSogliaSpesa1 = 40000001 'Sconto Fisso %
    Public Const DBString_DescrSogliaSpesa2 = 40000002 'Omaggio
    Public Const DBString_DescrSogliaSpesa3 = 40000003 'Sconotio Fisso Euro
    Public Const DBString_DescrSogliaSpesa4 = 40000004 'Sconto Progressivo %
    ''' <summary>
    ''' The DBString sequence runs across both name prefixes. The SogliaSpesa suffix matches the
    ''' last digit of its key, but DescrBeneficioVal1 takes 40000005.
    ''' </summary>
    Public Const DBString_DescrBeneficioVal1 = 40000005 'Sconto su Articolo

#End Region

End Module
End Namespace
