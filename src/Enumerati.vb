' Gives numeric codes, as enums inside one public module, to the program's UI commands and
' actions, record states and kinds, validation outcomes, payment and fiscal codes, and
' data-exchange record types. Nothing here runs or keeps state; a value's meaning rests wholly on
' the number each member carries. Most validation enums end in _CheckItemResult and give OK the
' value 0, and many state enums park special markers at 98/99 or 996 to 999. Enums marked Flags
' give each member its own power of two, so several members combine into one value with Or.
Namespace Sydadex.Base

    ''' <summary>
    ''' Public Module, so the enums below can be named without the Enumerati prefix wherever
    ''' Sydadex.Base is imported. A member given no value takes the previous value plus one, so
    ''' inserting or removing such a member renumbers every implicit member after it. Add new
    ''' members at the end or give them explicit values.
    ''' </summary>
    Public Module Enumerati

        ''' <summary>
        ''' Every member has an explicit value, 0 to 13 in listing order, so lines can be reordered
        ''' without renumbering. NewFreeNote to EditPrepNote and the two DiscountValSubtotal members
        ''' have UICommands namesakes with a Commit prefix, but the numbers differ: NewFreeNote is 5
        ''' here and CommitNewFreeNote is 102 there. A cast from one enum to the other does not map
        ''' these pairs.
        ''' </summary>
        Public Enum ActionType As Integer
            None = 0
            DocLoad = 1
            ArticleSearch = 2
            ArticleSale = 3
            Multiply = 4
            NewFreeNote = 5
            EditFreeNote = 6
            NewPrepNote = 7
            EditPrepNote = 8
            OrdersListRequest = 9
            DepositRequest = 10
            Subtotal = 11
            NewDiscountValSubtotal = 12
            EditDiscountValSubtotal = 13
        End Enum

        ''' <summary>
        ''' Values are grouped by range: 1 to 3 for selections, 100 to 125 for document rows, 890 to
        ''' 900 for orders, customer and document header, 901 to 909 for the keypad, and 997 to 999
        ''' for session commands. ResetInterface is 9999 even though it is listed first.
        ''' </summary>
        Public Enum UICommands As Short
            ResetInterface = 9999
            RepCassaSel = 1
            CustomerSel = 2
            ArtSel = 3

            '---- DOc
            VendArt = 100
            VendArtRagg = 101
            ''' <summary>
            ''' The Commit members take 102 to 107, but New and Edit alternate by kind. The New ones
            ''' are 102, 103 and 106 and the Edit ones are 104, 105 and 107, so no single contiguous
            ''' range holds only New or only Edit commands.
            ''' </summary>
            CommitNewFreeNote = 102
            CommitNewPrepNote = 103
            CommitEditFreeNote = 104
            CommitEditPrepNote = 105
            CommitNewDiscountValSubtotal = 106
            CommitEditDiscountValSubtotal = 107
            ''' <summary>
            ''' Document row commands run from 120 to 125 with 124 unassigned. Casting 124 to
            ''' UICommands gives an unnamed value whose ToString is just "124".
            ''' </summary>
            DocRowEdit = 120
            DocRowDel = 121
            DocRowRestor = 122
            DocRowUpdate = 123
            DocRowSelChanged = 125

            '---- Tavolo
            OrdersList = 890
            OrderProcessing = 891

            ' Customer
            DocCustomerSel = 896

            '----- Testata
            DocSuspend = 897
            DocResume = 898
            DocCancel = 899
            DocConfirm = 900

            ' Keypad Primaria buttom
            KeypadClear = 901
            KeypadConfirm = 902
            KeypadSearch = 903
            KeypadFreeNote = 904
            KeypadCancel = 905
            ''' <summary>
            ''' Explicit values make the listing order irrelevant here. KeypadMultiply is 909
            ''' although it appears before KeypadPrepNote (906), KeypadSubtotal (907) and
            ''' KeypadDiscountValSubtotal (908), and the keypad block still covers 901 to 909 with
            ''' no gap and no repeat.
            ''' </summary>
            KeypadMultiply = 909
            KeypadPrepNote = 906
            KeypadSubtotal = 907
            KeypadDiscountValSubtotal = 908


            EOD = 997
            ContextMenu = 998



            ''' <summary>
            ''' Exit is a VB keyword, hence the brackets. The brackets are not part of the name, so
            ''' ToString on this member returns "Exit".
            ''' </summary>
            [Exit] = 999

        End Enum

#Region "Moduli"
        ''' <summary>
        ''' Modules are numbered 1 to 13 and no member has 0, so a Moduli variable left at its
        ''' default value of 0 matches no named module.
        ''' </summary>
        Public Enum Moduli As Integer
            Nucleo = 1
            GestioneBilance = 2
            Inventario = 3
            DocumentiAcquisto = 4
            DocumentiVendita = 5
            TrasferimentiMerci = 6
            RettificheMagazzino = 7
            Fidelity = 8
            Stampe = 9
            ECommerce = 10
            Produzione = 11
            Esportazioni = 12
            Articoli = 13
        End Enum
#End Region

#Region "Gestioni"
        ''' <summary>
        ''' Every member is assigned explicitly and no two share a value, but the listing is not in
        ''' numeric order. Agenti (14) precedes RepartiStatistici (13), and Offerte (95) sits
        ''' between 152 and 60, so a new number must be checked against the whole list, not just
        ''' neighbouring lines. Unused numbers include 15 to 29 and 45.
        ''' </summary>
        Public Enum Gestioni As Integer
            PuntiVendita = 1

            ClassificazioniMerceologiche = 2
            AliquoteIVA = 3

            GruppiArt = 4
            ClientiFatt = 5

            Produttori = 6
            Fornitori = 7
            SchemiPagamentoForn = 8

            ' G.di.E.
            FormePagamentoCassa = 9
            OperatoriCassa = 10
            RepartiCassa = 11

            BanchiBilancia = 12
            Agenti = 14
            RepartiStatistici = 13

            '--- Articoli
            CodArtBilancia = 30

            ' Carrello Spesa
            PanieriArt = 35

            LayoutEtichette = 40

            '--- Offerta
            Articoli = 41
            ArticoliVerificare = 42
            ArticoliNonTrattati = 43
            UnisciArticoli = 44
            InvioVariazioni = 46
            ArticoliForn = 47
            ImportArtExcel = 48
            ArtTabacchi = 49
            InfoArtECommerce = 50
            HoReCa = 51
            DateScadenzaArt = 52

            EtichetteScaffale = 100
            EtichetteProdotto = 101

            GestioneLotti = 140

            GestPrzVendListinoForn = 150
            GiacenzeArtPuntiVendita = 151
            GestPrezziVend = 152
            ' Offerte
            Offerte = 95
            Coupons = 96

            Inventario = 60


            '--- Acquisti
            OrdiniForn = 63
            OrdiniMultiForn = 64
            DocAcq = 65
            ScadenzarioPagForn = 66

            '--- Documenti di Vendita
            DocVend = 67
            OrdiniCliente = 68
            CheckInfoScontrini = 69
            ' Fatturazione PA
            FatturaPA = 201

            '--- Trasferimento Merci
            RettificheGiac = 61
            TrasfMerci = 62

            Produzione = 70

            '--- Fidelity
            RaccolteFidelity = 80
            AccumulatoriFidelity = 81
            CircuitiFidelity = 82
            ClientiFidelity = 83
            PremiFidelity = 84
            TessereFidelity = 85

            '--- Reportistica
            RpAcq = 102
            RptVend = 103
            RptMag = 104
            RptFid = 105
            RptProd = 106

            '--- Export
            ExportInfoScan = 120
            ExportVendArtMargine = 121
            ExportNielsen = 122
            ExportValorizzazioneMagazzino = 123
            ExportVendTenderRegCassa = 124
            ExportVenditeCeDiBava = 125
            ' Import
            ImportExcel = 130

            DashboardVendite = 180
            DashboardCtrlIncassi = 181
        End Enum


#End Region

#Region "Lingua"
        ''' <summary>
        ''' None (-1) and Default (0) are distinct values. A newly initialised Lingua field
        ''' therefore reads as Default, not None, and "no language" has to be set to -1 explicitly.
        ''' </summary>
        Public Enum Lingua As Short
            None = -1
            [Default] = 0
            Inglese = 1
        End Enum

        ''' <summary>
        ''' The sort keys are 1 to 3 with no zero member, so an unset value names no ordering.
        ''' </summary>
        Public Enum InfoComuni_Ordinameno As Integer
            Ordine = 1
            Descrizione = 2
            Codice = 3
        End Enum
#End Region

#Region "Tipologie e Gruppi Gestione Configurazioni"
        ''' <summary>
        ''' All values are explicit and grouped by number: 0 to 6, 20 and 21, 40 to 51, 55 to 86,
        ''' 999, and 1000 to 9003; 2 is unused. Generiche is 0, so an uninitialised
        ''' Configurazione_Tipo reads as Generiche.
        ''' </summary>
        Public Enum Configurazione_Tipo As Integer
            Generiche = 0
            Sicurezza = 1
            ImportExport = 3
            Dashboards = 4
            Consolidati = 5
            Layout = 6

            Fornitori = 20
            ClientiFatt = 21

            Articoli = 40
            '   Etichette
            ArtEtichette = 41
            '   Giacenze Pv
            ArtGiacenzePV = 42
            ArtFornitore = 45
            ArtTabacchi = 49
            CodArtCassa = 50
            CodArtBilancia = 51

            Offerte = 55

            ' Ho.Re.Ca.
            HoReCa = 60

            '--- Fidelity
            Fidelity = 70
            MsgFidelity = 71

            ' Acquisti
            OrdiniForn = 80
            DocAcq = 81
            Inventario = 82
            TrasfMerci = 83
            DocProd = 84
            DocVend = 85
            OrdiniCliente = 86

            Varie = 999


            '--- Web Service, Interfaccia Grafiche e Servizi
            WSInfoGest = 1000
            TPTouch = 9000
            TPTouch2 = 9001
            ServerCMD = 9002
            PortaleWEB = 9003
        End Enum
#End Region

#Region "Punti Vendita"
        ''' <summary>
        ''' Only Nessuno, RF01 and RF04 are given numbers, and the rest count up by one from RF04,
        ''' so RF05 becomes 5 and RF19 becomes 19. As a result, each RFnn member equals nn, and 3
        ''' has no member because the list jumps from RF02 to RF04. An unnumbered code inserted
        ''' between RF04 and RF19 would break that match for every code after it.
        ''' </summary>
        Public Enum PuntoVendita_FatturaPA_RegimeFiscale As Short
            Nessuno = 0
            RF01
            RF02
            RF04 = 4
            RF05
            RF06
            RF07
            RF08
            RF09
            RF10
            RF11
            RF12
            RF13
            RF14
            RF15
            RF16
            RF17
            RF18
            RF19
        End Enum
#End Region

#Region "Reparti Cassa"
        ''' <summary>
        ''' As in the other _CheckItemResult enums of this module, OK is 0 and each failure has a
        ''' positive code. The codes are local to each enum: CodiceNonUnivoco is 2 here but 1 in
        ''' AliquotaIVA_CheckItemResult, so results from different enums cannot be compared by
        ''' number. With no As clause, the underlying type is Integer.
        ''' </summary>
        Public Enum RepartoCassa_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum
#End Region

#Region "Articoli"

#Region "Codici a Barre"

#Region "Cassa"
        ''' <summary>
        ''' States 0 to 4 are contiguous and 98/99 sit apart from them, so a test such as value
        ''' &lt;= Nuovo covers only the first five. ArtCodiceBilancia_Stato and
        ''' OffertaDettaglio_CodStato repeat these numbers. Here the zero member is None and the
        ''' type is Short; ArtCodiceBilancia_Stato names it Nessuno and uses Integer.
        ''' </summary>
        Public Enum ArtCodiceCassa_Stato As Short
            None = 0
            Variato = 1
            DaCancellare = 2
            Cancellato = 3
            Nuovo = 4
            VarNonApplicata = 98 ' cMDVarArtCodBar
            VarApplicata = 99    ' cMDVarArtCodBar
        End Enum

        ''' <summary>
        ''' No member has a value, so numbering is positional from 0: Nessuno 0, EAN_UPC 1,
        ''' PLU_Breve 2, EAN_Bilancia 3, Alfanumerico 4, EAN_Cartone 5, EAN_Bilancia_Qta 6 and
        ''' Premio_Fidelity 7. Comment lines do not consume numbers.
        ''' </summary>
        Public Enum ArtCodiceCassa_Tipo As Short
            Nessuno
            EAN_UPC
            PLU_Breve
            EAN_Bilancia
            Alfanumerico
            EAN_Cartone
            ' Quantita per Cartone
            EAN_Bilancia_Qta

            '--- HoReCa - FD
            Premio_Fidelity
        End Enum

        ''' <summary>
        ''' Codes 3 and 4 carry the EAN_UPC prefix, 5 and 6 the EAN_BILANCIA prefix and 7 the
        ''' PLU_BREVE prefix, echoing ArtCodiceCassa_Tipo names. The codes after the comment, 9 and
        ''' 10, continue the same explicit sequence.
        ''' </summary>
        Public Enum ArtCodiceCassa_CheckItemResult As Short
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonNumerico = 2
            EAN_UPC_LunghezzaCodiceErrata = 3
            EAN_UPC_CheckDigitErrato = 4
            EAN_BILANCIA_LunghezzaCodiceErrata = 5
            EAN_BILANCIA_CifraInizialeErrata = 6
            PLU_BREVE_LunghezzaCodiceErrata = 7
            CostoPuntiErrato = 8

            '-- HoReCa - FD
            RaccoltaFidelityErrata = 9
            CategoriaFidelityErrata = 10

        End Enum
#End Region

#Region "Bilancia"
        Public Enum ArtCodiceBilancia_Stato As Integer
            Nessuno = 0
            Variato = 1
            DaCancellare = 2
            Cancellato = 3
            Nuovo = 4
            VarNonApplicata = 98 ' cMDVarArtCodBar
            VarApplicata = 99    ' cMDVarArtCodBar
        End Enum

        ''' <summary>
        ''' VenditaPeso is 1 and VenditaCorpo is 2, with no zero member. Articolo_TipoVend has the
        ''' opposite order (Corpo 1, Misura_Peso 2), so a value cannot be cast between the two enums
        ''' and keep its meaning by name.
        ''' </summary>
        Public Enum ArtCodiceBilancia_Tipo As Short
            VenditaPeso = 1
            VenditaCorpo = 2
        End Enum

        ''' <summary>
        ''' With no As clause, the type is Integer. CodiceNonNumerico is 2, the same number it has
        ''' in ArtCodiceCassa_CheckItemResult, but code 3 differs: ArticoloGiaAssociato here,
        ''' EAN_UPC_LunghezzaCodiceErrata there.
        ''' </summary>
        Public Enum ArtCodiceBilancia_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonNumerico = 2
            ArticoloGiaAssociato = 3
            BancoBilanciaObbligatorio = 4
        End Enum
#End Region

#End Region

        Public Enum AliquotaIVA_CheckItemResult As Integer
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
            FatturaPA_Natura_Obbligatoria = 3
        End Enum

        ''' <summary>
        ''' Top-level codes N1 to N7 take their digit as value, so N4 is 4. Each sub-code takes its
        ''' parent's digit followed by its own, so N3_5 is 35 and N6_9 is 69. For any value of 10 or
        ''' more, value \ 10 gives the parent: 63 \ 10 = 6, which is N6 for N6_3. None (0) lies
        ''' below every code.
        ''' </summary>
        Public Enum AliquoteIVA_FatturaPA_Natura As Short
            None = 0
            ' 2.2 CodiceNatura
            N1 = 1
            N2 = 2
            N2_1 = 21
            N2_2 = 22
            N3 = 3
            N3_1 = 31
            N3_2 = 32
            N3_3 = 33
            N3_4 = 34
            N3_5 = 35
            N3_6 = 36
            N4 = 4
            N5 = 5
            N6 = 6
            N6_1 = 61
            N6_2 = 62
            N6_3 = 63
            N6_4 = 64
            N6_5 = 65
            N6_6 = 66
            N6_7 = 67
            N6_8 = 68
            N6_9 = 69
            N7 = 7

        End Enum

        ''' <summary>
        ''' Corpo is 1 and the three Misura members follow as 2, 3 and 4.
        ''' ComponentiDiBa_TipoUtilizzo repeats these four names and numbers, as Integer and without
        ''' a zero member, while this enum is Short with None at 0.
        ''' </summary>
        Public Enum Articolo_TipoVend As Short
            None = 0

            Corpo = 1
            Misura_Peso
            Misura_Lunghezza
            Misura_Volume
        End Enum

        ''' <summary>
        ''' The usual state numbers 0 to 4 and 98/99 are extended with NonTrattato at 998 and
        ''' DaVerificare at 999, all within the Short range.
        ''' </summary>
        Public Enum Articolo_CodStato As Short
            None = 0
            Variato = 1
            DaCancellare = 2
            Cancellato = 3
            Nuovo = 4
            VarNonApplicata = 98 ' cMDVarArticoloBase
            VarApplicata = 99    ' cMDVarArticoloBase
            NonTrattato = 998
            DaVerificare = 999
        End Enum

        ''' <summary>
        ''' Types 0 to 10 are contiguous and Variante is set apart at 999.
        ''' ArtHoReCaArtComposto_TipoEntitaAnag also has a Variante member, but there its value is
        ''' 2.
        ''' </summary>
        Public Enum Articolo_HoReCaTipoArt As Short
            Nessuno = 0
            Standard = 1
            Coperto = 2
            PastoConvenzionato = 3
            BuonoPasto = 4
            PrezzoZero = 5
            Provvisorio = 6
            Macro = 7
            Menu = 8
            Combinazione = 9
            Raggruppamento = 10
            Variante = 999
        End Enum

        ''' <summary>
        ''' Values 0 to 4 are explicit, and Nessuno (0) is the default.
        ''' </summary>
        Public Enum Articolo_HoReCaTipoVar As Short
            Nessuno = 0
            Standard = 1
            Preparazione = 2
            PiuPercentuale = 3
            MenoPercentuale = 4
        End Enum

        ''' <summary>
        ''' There is no As clause and no values, so the type is Integer and the numbers are
        ''' positional, from Nessuno 0 to MarcaCommerciale 7.
        ''' </summary>
        Public Enum Articolo_Posizionamento
            Nessuno
            Premium
            Leader
            CoLeader
            PrimoPrezzo
            Marchio
            PrivateLabel
            MarcaCommerciale
        End Enum
        ''' <summary>
        ''' Numbering is positional, from Nessuno 0 to FestaDonna 11. These are plain values, not
        ''' flags, so one variable holds exactly one season.
        ''' </summary>
        Public Enum Articolo_Stagionalita
            Nessuno
            AutunnoInverno
            PrimaveraEstate
            Scolastico
            Natalizio
            Epifania
            Carnevale
            Pasquale
            SanValentino
            Halloween
            FestaMamma
            FestaDonna
        End Enum

        ''' <summary>
        ''' By name, odd values add (1 percentage, 3 fixed value) and even values subtract (2
        ''' percentage, 4 fixed value). 0 has no member.
        ''' </summary>
        Public Enum CalcoloPrezziVend_CodTipo As Short
            AggiungiPerc = 1
            SottraiPerc = 2
            AggiungiVal = 3
            SottraiVal = 4
        End Enum

        ''' <summary>
        ''' The rounding modes are 1 to 4, and 0 names none of them.
        ''' </summary>
        Public Enum CalcoloPrezziVend_CodTipoArrotondamento As Short
            DueDeimali = 1
            UnDecimale = 2
            UnitaSuperiore = 3
            UnitaInferiore = 4
        End Enum

        ''' <summary>
        ''' Apart from the first pair, each price level n from 2 to 5 maps to PrezzoVend{n} = 2n - 1
        ''' and PrezzoVendIvato{n} = 2n, so PrezzoVend3 is 5 and PrezzoVendIvato3 is 6. 0 has no
        ''' member.
        ''' </summary>
        Public Enum CalcoloPrezziVend_CodTipoPrezzoDestinazione As Short
            PrezzoVend = 1
            PrezzoVendIvato = 2
            PrezzoVend2 = 3
            PrezzoVendIvato2 = 4
            PrezzoVend3 = 5
            PrezzoVendIvato3 = 6
            PrezzoVend4 = 7
            PrezzoVendIvato4 = 8
            PrezzoVend5 = 9
            PrezzoVendIvato5 = 10
        End Enum

        ''' <summary>
        ''' PrezzoAcq takes 1, so each name shared with CalcoloPrezziVend_CodTipoPrezzoDestinazione
        ''' is one higher here: PrezzoVend is 2 here and 1 there, and PrezzoVendIvato5 is 11 here
        ''' and 10 there. A destination value cast to this enum therefore lands on a different name.
        ''' PrezzoVendCons (99) exists only here.
        ''' </summary>
        Public Enum CalcoloPrezziVend_CodTipoPrezzoPartenza As Short
            PrezzoAcq = 1
            PrezzoVend = 2
            PrezzoVendIvato = 3
            PrezzoVend2 = 4
            PrezzoVendIvato2 = 5
            PrezzoVend3 = 6
            PrezzoVendIvato3 = 7
            PrezzoVend4 = 8
            PrezzoVendIvato4 = 9
            PrezzoVend5 = 10
            PrezzoVendIvato5 = 11
            PrezzoVendCons = 99
        End Enum


#Region "Gestione Articoli"

        ''' <summary>
        ''' Codes 1 to 11 are explicit and each belongs to one rule. For example,
        ''' GGConservazioneLottoZero is 8 and GGConservazioneLottoATMZero is 9.
        ''' </summary>
        Public Enum Articolo_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            UnitaMisuraConfezioneObbligatoria = 4
            AliquotaIVAObbligatoria = 5
            RepartoCassaObbligatorio = 6
            CategoriaObbligatoria = 7
            GGConservazioneLottoZero = 8
            GGConservazioneLottoATMZero = 9
            HoReCaTipoVarianteErrato = 10
            PortaleB2B_ArtMovMisuraCorpo_VincoloGiacNonAttivabile = 11
        End Enum

        ''' <summary>
        ''' Prezzo and Quantita use the same three names with the same values 1 to 3, and neither
        ''' has a member for 0.
        ''' </summary>
        Public Enum Articolo_OpzioniVendita_TipoImpostaPrezzo
            Obbligata = 1
            Vietata = 2
            Consentita = 3
        End Enum
        Public Enum Articolo_OpzioniVendita_TipoImpostaQuantita
            Obbligata = 1
            Vietata = 2
            Consentita = 3
        End Enum

#End Region

#Region "GruppoArticoli"
        Public Enum GruppoArticoli_CheckItemResult
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
        End Enum

        ''' <summary>
        ''' Classe_CheckItemResult and SottoClasse_CheckItemResult have identical names and values,
        ''' 0 to 3.
        ''' </summary>
        Public Enum Classe_CheckItemResult As Integer
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum

        Public Enum SottoClasse_CheckItemResult As Integer
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum
#End Region

#Region "ArtFornitore"
        ''' <summary>
        ''' FornitoreObbligatorio is 1 and CodiceObbligatorio is 2 here, unlike most result enums in
        ''' this module, where CodiceObbligatorio is 1.
        ''' </summary>
        Public Enum ArticoloForn_CheckItemResult
            OK = 0
            FornitoreObbligatorio = 1
            CodiceObbligatorio = 2
            CodiceAssociatoAltroArticolo = 3
            ArticoloGiaAssociato = 4
        End Enum
#End Region

#Region "ArtPrezziVendCluster_PrezzoVendConsigliatoCodApplicazione"
        ''' <summary>
        ''' DaValutare is 0, so an unset application code reads as DaValutare.
        ''' </summary>
        Public Enum ArtPrezzoVendCluster_PrezzoVendConsigliatoCodApplicazione As Short
            DaValutare = 0
            Applicato = 1
            Scartato = 2
        End Enum
#End Region

#Region "ComponentiDiBa"
        ''' <summary>
        ''' CostoProduzione has no value and follows MateriaPrima as 2.
        ''' </summary>
        Public Enum ComponentiDiBa_Tipo As Short
            MateriaPrima = 1
            CostoProduzione
        End Enum

        Public Enum ComponentiDiBa_TipoUtilizzo
            Corpo = 1
            Misura_Peso
            Misura_Lunghezza
            Misura_Volume
        End Enum
#End Region

#Region "Composizioni 'Cassa'"
        Public Enum Composizione_CheckItemResult
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
        End Enum
#End Region

#Region "LayoutEtichetta"
        Public Enum LayoutEtichetta_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            FileLayoutObbligatorio = 4
        End Enum

        ''' <summary>
        ''' Paper layouts use 1 to 4 and the Elettronica layouts use 11 to 15; 5 to 10 are
        ''' unassigned.
        ''' </summary>
        Public Enum LayoutEtichetta_Tipo As Integer
            Standard = 1
            Offerta = 2
            Prodotto = 3
            Lotto = 4
            ElettronicaSmall = 11
            ElettronicaNormale = 12
            ElettronicaMacelleria = 13
            ElettronicaOrtofrutta = 14
            ElettronicaPescheria = 15
        End Enum
#End Region

#Region "HoReCacentroPreparazione"

        ''' <summary>
        ''' Nessuno is 0 and NetworkPrinter is 1, so an unset centre type reads as Nessuno.
        ''' </summary>
        Public Enum CentroPreparazione_Tipo As Integer
            Nessuno = 0
            NetworkPrinter = 1
        End Enum

        Public Enum HoReCaCentroPrep_CheckItemResult As Integer
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum

        ''' <summary>
        ''' The first four codes match HoReCaCentroPrep_CheckItemResult (0 to 3). This enum adds
        ''' IDPVObbligatorio 4 and IDRepartoCassaObbligatorio 5.
        ''' </summary>
        Public Enum HoReCaReparto_CheckItemResult As Integer
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            IDPVObbligatorio = 4
            IDRepartoCassaObbligatorio = 5
        End Enum

#End Region

#Region "Coupons"
        ''' <summary>
        ''' The redemption kinds are 1 to 3 with no zero member.
        ''' </summary>
        Public Enum Coupon_RedenzioneTipo As Short
            ScontoVal = 1
            ScontoPerc = 2
            Tender = 3
        End Enum
        ''' <summary>
        ''' Emissione 1 and Redenzione 2 are the same numbers CouponArt_Tipo and CouponRepCassa_Tipo
        ''' use. Those two also add None at 0, which this enum does not have.
        ''' </summary>
        Public Enum CouponSogliaSpesa_Tipo As Short
            Emissione = 1
            Redenzione = 2
        End Enum
        ''' <summary>
        ''' Bruciato is 1 and AlPortatore is 2, so a default 0 names no coupon type.
        ''' </summary>
        Public Enum Coupon_Tipo As Short
            Bruciato = 1
            AlPortatore = 2
        End Enum

        Public Enum CouponArt_Tipo As Short
            None = 0
            Emissione = 1
            Redenzione = 2
        End Enum

        Public Enum CouponRepCassa_Tipo As Short
            None = 0
            Emissione = 1
            Redenzione = 2
        End Enum

        ''' <summary>
        ''' Alignment runs left to right as 1, 2, 3, and style values run 1 to 4. Neither enum names
        ''' 0.
        ''' </summary>
        Public Enum CouponMsgScontrino_Allinea As Short
            Sinistra = 1
            Centro = 2
            Destra = 3
        End Enum

        Public Enum CouponMsgScontrino_Stile As Short
            Normale = 1
            Grassetto = 2
            Barcode = 3
            Logo = 4
        End Enum

        Public Enum Coupon_Beneficio_CodTipoImportoCalcolo As Short
            ImportoScontrinoEmissione = 1
            ImportoScontrinoRedenzione = 2
        End Enum

        ''' <summary>
        ''' ValFisso (1) is the fixed amount, and values 2 to 4 are percentage variants
        ''' distinguished only by the base named after ValPerc.
        ''' </summary>
        Public Enum Coupon_Beneficio_TipoCalcolo As Short
            ValFisso = 1
            ValPercSpesa = 2
            ValPercArticoli = 3
            ValPercReparti = 4
        End Enum

        ''' <summary>
        ''' Valid is 1 and Burnt is 2, with no zero member.
        ''' </summary>
        Public Enum CouponFid_Stato As Integer
            Valid = 1
            Burnt = 2
        End Enum

        Public Enum CouponFidTemplate_CheckItemResult As Integer
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
        End Enum
#End Region

#Region "Offerta - Testata"
        ''' <summary>
        ''' The implicit members follow NonAttiva 0: DaAttivare 1, Attiva 2, AttivaVariata 3,
        ''' DaDisattivare 4. NonApplicata is fixed at 98.
        ''' </summary>
        Public Enum OffertaTestata_Stato As Short
            NonAttiva = 0
            DaAttivare
            Attiva
            AttivaVariata
            DaDisattivare
            NonApplicata = 98
        End Enum

        ''' <summary>
        ''' Codes 0 to 8 are explicit. The last two, 7 and 8, concern fidelity collection and card
        ''' category.
        ''' </summary>
        Public Enum OffertaTestata_CheckItemResult As Short
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            PeriodoOffertaNonValido = 4
            PuntiVenditaAttivazioneObbligatoro = 5
            GiorniAttivazioneObbligatorio = 6
            RaccoltaFidNecessaria = 7
            CategoriaTessFidNecessaria = 8
        End Enum

#End Region

#Region "OffertaDettaglio"
        ''' <summary>
        ''' Numbering is positional from Nessuno 0: CodCassa 1, Articolo 2, GruppoArticoli 3,
        ''' RepCassa 4.
        ''' </summary>
        Public Enum OffertaDettaglio_CodTipoEntitaAnag As Short
            Nessuno = 0
            CodCassa
            Articolo
            GruppoArticoli
            RepCassa
        End Enum

        ''' <summary>
        ''' The members run 1 to 4. By name, QtaArt and ValArt (1 and 2) apply to the article and
        ''' QtaSubTotale and ValSubTotale (3 and 4) to the subtotal, with quantity odd and value
        ''' even.
        ''' </summary>
        Public Enum OffertaDettaglio_CodTipoValoreAttivazione As Short
            QtaArt = 1
            ValArt
            QtaSubTotale
            ValSubTotale
        End Enum

        ''' <summary>
        ''' The numbers match ArtCodiceCassa_Stato: 0 to 4 plus 98 and 99.
        ''' </summary>
        Public Enum OffertaDettaglio_CodStato As Short
            Nessuno = 0
            Variato = 1
            DaCancellare = 2
            Cancellato = 3
            Nuovo = 4
            VarNonApplicata = 98 ' cMDVarOffertaBase
            VarApplicata = 99    ' cMDVarOffertaBase
        End Enum


        ''' <summary>
        ''' Nessuno is -1 and TaglioPrezzo restarts at 1, so 0 has no name and the implicit members
        ''' run from ScontoVal 2 to ErogaBolliniCartaceiSubTotale 13. Supplemeto is fixed at 90.
        ''' Values 1 to 13 and 90 line up numerically with OffertaPromo_TipoBeneficio, though the
        ''' names at 10 and 11 differ.
        ''' </summary>
        Public Enum OffertaDettaglio_Tipo As Short
            Nessuno = -1
            TaglioPrezzo = 1
            ScontoVal
            ScontoPerc
            MixMatch
            ErogaPuntiFid
            ScontoValSubTotale
            ScontoPercSubTotale
            ErogaPuntiFidSubTotale
            Coupon
            ScontoPercSetArticoli
            ScontoValSetArticoli
            ErogaBolliniCartacei
            ErogaBolliniCartaceiSubTotale
            Supplemeto = 90
        End Enum

#End Region

#Region "OffertaPromo"
        Public Enum OffertaPromo_TipoBeneficio As Short
            ''' <summary>
            ''' None is -1 and TaglioPrezzoArts restarts at 1, so the implicit members up to
            ''' ErogaBolliniCartaceiSubTotale take 2 to 13, and 0 has no name.
            ''' </summary>
            None = -1

            TaglioPrezzoArts = 1
            ScontoValArts
            ScontoPercArts
            MixMatchArts
            ErogaPuntiFid
            ScontoValTotaleSpesa
            ScontoPercTotaleSpesa
            ErogaPuntiFidSubTotale
            Coupon
            ScontoPercRepCassa
            ScontoValRepCassa
            ErogaBolliniCartacei
            ErogaBolliniCartaceiSubTotale

            ''' <summary>
            ''' The explicit 1 restarts counting, so the four GruppoArts members repeat values 1 to
            ''' 4, already held by TaglioPrezzoArts, ScontoValArts, ScontoPercArts and MixMatchArts.
            ''' A stored 2 therefore cannot tell ScontoValArts from ScontoValGruppoArts: the two
            ''' compare equal, and ToString returns a single name for that value.
            ''' </summary>
            TaglioPrezzoGruppoArts = 1
            ScontoValGruppoArts
            ScontoPercGruppoArts
            MixMatchGruppoArts

            Supplemeto = 90

        End Enum

        ''' <summary>
        ''' Numbering is positional from None 0: Incluso 1, Inibito 2, Escluso 3.
        ''' </summary>
        Public Enum OffertaPromoRepCassa_Tipo As Short
            None = 0
            Incluso
            Inibito
            Escluso
        End Enum

#End Region

#Region "Articoli 'Cassa' 'Bilancia'"


#End Region

#Region "Produttore"
        Public Enum Produttore_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum
#End Region

#Region "Provenienza"
        Public Enum Provenienza_CheckItemResult
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
        End Enum
#End Region

#Region "Fidelity"

#Region "Raccolta"

        Public Enum RaccolteFid_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum
#End Region

#Region "TesseraFid 'Vivace'"
        ''' <summary>
        ''' States 0 to 4 are contiguous and NonAttiva is fixed at 99. None (0) and NonAttiva are
        ''' therefore different values, and a zero-initialised card state is None.
        ''' </summary>
        Public Enum TesseraFid_Stato As Short
            None = 0
            Attiva = 1
            ComportamentoAnomalo = 2
            Smarrimento = 3
            Sostituzione = 4
            NonAttiva = 99
        End Enum

        ''' <summary>
        ''' The Byte type limits the counters to 0 to 255. The members are positional from Interni 1
        ''' to Utilizzati 5, and 0 has no name.
        ''' </summary>
        Public Enum TessFidMov_ContatoreSaldo As Byte
            Interni = 1
            Circolarita
            Manuali
            Prenotati
            Utilizzati
        End Enum

        ''' <summary>
        ''' Valido is 0, so a zero-initialised movement state counts as Valido. Annullato is 99.
        ''' </summary>
        Public Enum TessFidMov_Stato As Short
            Valido = 0
            Annullato = 99
        End Enum

        Public Enum TessFidMov_Tipo As Short
            DaCassa = 1
            Manuale
            Automatico
        End Enum

        ''' <summary>
        ''' Only OK is numbered, and blank lines do not skip values, so the codes run 1 to 17 in
        ''' listing order. Old-card checks are 1 to 3, new-card checks 4 to 6, mother-card checks 7
        ''' to 9 and daughter-card checks 10 and 11. ErrSameCardCode is 12, the three link conflicts
        ''' are 13 to 15, ErrNotSameIDCliente is 16 and ErrUnexpeted is 17.
        ''' </summary>
        Public Enum TessereFid_LinkCheckResult As Short
            OK = 0
            ErrOldCardEmpty
            ErrOldCardCodeNotFound
            ErrOldCardDisabled

            ErrNewCardEmpty

            ErrNewCardCodeNotFound
            ErrNewCardDisabled

            ErrMotherCardCodeEmpty
            ErrMotherCardCodeNotFound
            ErrMotherCardDisabled

            ErrDaughterCardCodeEmpty
            ErrDaughterCardCodeNotFound

            ErrSameCardCode

            ErrDaughterLinkAnotherMotherCard
            ErrMotherAlreadyDaughter
            ErrDaughterLinkToAnotherMotherCard

            ErrNotSameIDCliente

            ErrUnexpeted
        End Enum

        ''' <summary>
        ''' The codes are positional from OK 0 to ErrUnexpeted 7. The member named ErrUnexpeted is 7
        ''' here and 17 in TessereFid_LinkCheckResult.
        ''' </summary>
        Public Enum TessereFid_AssignManualPointsCheckResult As Short
            OK = 0
            CodTessFidObbligatorio
            CodTessFidNonTrovato
            TesseraFidNonAttiva
            ValorePuntiErrato
            IDAccumulatoreFidErrato
            IDPVErrato
            ErrUnexpeted
        End Enum

#End Region

#Region "ClienteFid"
        Public Enum ClienteFid_Sesso As Short
            None = 0
            Male
            Female
        End Enum
        ''' <summary>
        ''' None is 1, not 0, so the members run from NubileCelibe 2 to Vedovo 6, and a
        ''' zero-initialised field matches no member. LivelloIstruzione and Professione also start
        ''' None at 1, while Sesso and Titolo start it at 0.
        ''' </summary>
        Public Enum ClienteFid_StatoCivile As Short
            None = 1
            NubileCelibe
            Sposato
            Convivente
            SeparatoDivorziato
            Vedovo
        End Enum
        Public Enum ClienteFid_LivelloIstruzione As Short
            None = 1
            ElementareMedia
            MediaSuperiore
            Laurea
        End Enum
        ''' <summary>
        ''' The members are positional from None 1, so Casalinga is 2, Studente is 12 and Altro is
        ''' 13.
        ''' </summary>
        Public Enum ClienteFid_Professione As Short
            None = 1
            Casalinga
            Impiegato
            Operaio
            Pensionato
            Imprenditore
            Dirigente
            Commercialista
            Autonomo
            Professionista
            Insegnante
            Studente
            Altro
        End Enum
        ''' <summary>
        ''' The members are positional from None 0 to Avv 5.
        ''' </summary>
        Public Enum ClienteFid_Titolo As Short
            None = 0
            Sig
            Sig_ra
            Sig_na
            Dott
            Avv
        End Enum


#End Region

#Region "ListaClientiFid"
        ''' <summary>
        ''' Static is a VB keyword, hence the brackets. Its value is 2, after None 0 and Dynamic 1.
        ''' </summary>
        Public Enum ListaClientiFid_Tipo As Short
            None = 0
            Dynamic
            [Static]
        End Enum

        ''' <summary>
        ''' The evaluation modes are 1 to 3, and 0 names none of them.
        ''' </summary>
        Public Enum ListaClientiFid_TipoValutazione As Short
            TutteCondizioni = 1
            AlmenoUnaCondizione
            TutteLeCondizioniNecessarieEAlmenoUnaNonNecessaria
        End Enum

        ''' <summary>
        ''' The members are positional from None 0 to DiminuzionePercSpesaTotale 23. Comparisons
        ''' come in triples of greater, less and between: Eta 5 to 7, ScontrinoMedio 9 to 11,
        ''' NumeroSpese 12 to 14 and SpesaTotale 15 to 17, with Sesso at 8. The purchase conditions
        ''' take 18 to 21.
        ''' </summary>
        Public Enum ListaClientiFidCondizione_Tipo As Short
            None = 0
            CatTessFid
            NuovoCliente
            Compleanno
            RicorrenzaSottoscrizione
            EtaMaggioreDi
            EtaMinoreDi
            EtaCompresaTra
            Sesso
            ScontrinoMedioMaggioreDi
            ScontrinoMedioMinoreDi
            ScontrinoMedioCompresoTra
            NumeroSpeseMaggioreDi
            NumeroSpeseMinoreDi
            NumeroSpeseCompresoTra
            SpesaTotaleMaggioreDi
            SpesaTotaleMinoreDi
            SpesaTotaleCompresaTra
            AcqArtPaniereArt
            AcqArtGruppoArt
            NoAcqArtPaniereArt
            NoAcqArtGruppoArt
            AumentoPercSpesaTotale
            DiminuzionePercSpesaTotale
        End Enum


        Public Enum ListaClientiFid_CheckItemResult
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
        End Enum

#End Region


#Region "MsgFidelity"
        ''' <summary>
        ''' None is 0 and Standard is 1 by position.
        ''' </summary>
        Public Enum MsgFidelityTemplate_Tipo As Short
            None = 0
            Standard
        End Enum

        Public Enum MsgFidTemplate_CheckItemResult As Integer
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
            OggettoObbligatorio = 3
        End Enum

#Region "MsgFidelityActivity"

        ''' <summary>
        ''' The members are positional from None 0: OnlyMessage 1 and MessageWithCouponIssue 2.
        ''' </summary>
        Public Enum MsgFidelityActivity_Tipo As Short
            None = 0
            OnlyMessage
            MessageWithCouponIssue
        End Enum

        ''' <summary>
        ''' Each channel owns one bit (1, 2, 4, 8), so one value can select several channels: EMail
        ''' Or SMS is 3, and all four together are 15. HasFlag(None) is always True, so an empty
        ''' selection is found by comparing the whole value with None.
        ''' </summary>
        <Flags>
        Public Enum MsgFidelityActivity_Canale As Short
            None = 0
            EMail = 1
            SMS = 2
            WhatsApp = 4
            APPMobile = 8
        End Enum

        ''' <summary>
        ''' Codes 0 to 7 are explicit. Codes 5 to 7 each name a related item that is required.
        ''' </summary>
        Public Enum MsgFidelityActivity_CheckItemResult As Integer
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
            TipoObbligatorio = 3
            TipoCanaleObbligatorio = 4
            ListaClientiFidObbligatoria = 5
            MsgFidTemplateObbligatorio = 6
            CouponFidTemplateObbligatorio = 7
        End Enum

#Region "MsgFidelityActivityTrigger"
        ''' <summary>
        ''' Codes 0 to 8 are explicit. GGSettimanaObbligatorio (6), GGMeseObbligatorio (7) and
        ''' MMAnnoObbligatorio (8) are the three missing-selection codes.
        ''' </summary>
        Public Enum MsgFidelityActivityTrigger_CheckItemResult
            OK = 0
            TipoObbligatorio = 1
            DataValorizzazioneErrata = 2
            OraValorizzazioneErrata = 3
            IntervalloValorizzazioneErrato = 4
            DurataValorizzazioneErrata = 5
            GGSettimanaObbligatorio = 6
            GGMeseObbligatorio = 7
            MMAnnoObbligatorio = 8
        End Enum
#End Region

#End Region

#Region "MsgFidelityQueueItem"
        ''' <summary>
        ''' Queue states 0 to 4 are explicit, and None (0) is the default.
        ''' </summary>
        Public Enum MsgFidelityQueueItem_Stato As Short
            None = 0
            DaInviare = 1
            Inviato = 2
            Errore = 3
            NonInviatoScaduto = 4
        End Enum


#End Region

#End Region


#End Region

#End Region

#Region "Punto Vendita"
        ''' <summary>
        ''' Values up to IndirizzoEMailNonCorretto (4) are explicit, and the FatturaPA members
        ''' continue by position from 5 to FatturaPA_RegimeFiscaleObbligatorio 9.
        ''' ClienteFatt_CheckItemResult uses several of the same FatturaPA names with other numbers:
        ''' FatturaPA_IndirizzoSedeNonCorretto is 5 here and 10 there.
        ''' </summary>
        Public Enum PuntoVendita_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            IndirizzoEMailNonCorretto = 4
            FatturaPA_IndirizzoSedeNonCorretto
            FatturaPA_IDNazioneObbligatorio
            FatturaPA_CodiceObbligatorio
            FatturaPA_CodiceNonCorretto
            FatturaPA_RegimeFiscaleObbligatorio
        End Enum

        ''' <summary>
        ''' Models 1 to 4 are explicit, the next three follow by position as 5, 6 and 7, and the
        ''' last three are fixed at 997, 998 and 999. Numbers 8 to 996 are unassigned.
        ''' </summary>
        Public Enum PuntoVendita_CodModelloCasse As Short
            None = 0
            NetPos = 1
            Orange = 2
            System = 3
            Wincor_UGalaxy = 4
            CavalieriDelTAU
            IlConto
            SystemSQLite
            TPPosWS = 997
            TPTouch = 998
            TPVariazioni = 999
        End Enum

        Public Enum PuntoVendita_CodModelloBilance As Short
            Nessuno = 0
            Mettler_WinShop = 1
            Omega = 2
            Bizerba_WinSWGX = 3
            Zenith = 4

        End Enum

        Public Enum PuntoVendita_CodModelloEtichette As Short
            Nessuno = 0
            NicolisProfimax = 1
            NicolisProfimaxPers1 = 2
        End Enum

        ''' <summary>
        ''' Standard is 0, so it is also the default value, and Franchising is set apart at 99.
        ''' </summary>
        Public Enum PuntoVendita_VerTPVariazioni As Short
            Standard = 0
            Franchising = 99
        End Enum
#End Region

#Region "PagamentiBase"
        ''' <summary>
        ''' Nessuno is -1 and Contanti restarts at 1, so 0 names nothing and the implicit members
        ''' run 2 to 8, ending with SplitPayment at 8.
        ''' </summary>
        Public Enum PagamentiBase_Tipo As Short
            Nessuno = -1
            Contanti = 1
            RiBa
            Assegno
            Bonifico
            RID
            POS
            PayPal
            SplitPayment
        End Enum
#End Region

#Region "TipoPagamento"

        ''' <summary>
        ''' The payment kinds run 1 to 3 by position, with no zero member.
        ''' </summary>
        Public Enum TipoPagamento_CodTipo As Short
            Contante = 1
            Elettronico
            NonRiscosso
        End Enum

#End Region

#Region "FormePagamento"
#End Region

#Region "G.di.E."
        Public Enum OperatoreRegCassa_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum

        ''' <summary>
        ''' The codes 0 to 3 have the same names and values as OperatoreRegCassa_CheckItemResult
        ''' above.
        ''' </summary>
        Public Enum RegCassa_CheckItemResult
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum
        Public Enum RegCassa_DimensioneTasto As Short
            Piccolo = 1
            Medio = 2
            Grande = 3
        End Enum
        ''' <summary>
        ''' Printer models 1 to 5 are explicit, Virtuale is set apart at 9999, and Nessuno (0) is
        ''' the default.
        ''' </summary>
        Public Enum RegCassa_ModelloPrinter As Integer
            Nessuno = 0
            DitronZip = 1
            CustomTike = 2
            RCH_MultiDrive = 3
            FASY_XONXOF = 4
            CustomSE = 5
            Virtuale = 9999
        End Enum

        ''' <summary>
        ''' This enum is marked as flags on a 64-bit Long, but no bit has a name, so any non-zero
        ''' value is only a number. For example, ToString on a value of 5 returns "5".
        ''' </summary>
        <Flags>
        Public Enum OperatoreRegCassa_Rapporti As Long
            Nessuno = 0
        End Enum

        ''' <summary>
        ''' Each permission is one bit from 1 to 64, so permissions combine with Or: Vendita Or
        ''' Sconti Or AnnulloScontrino is 1 + 4 + 16 = 21. (value And Sconti) &lt;&gt; 0 tests a
        ''' single permission. HasFlag(Nessuna) is always True.
        ''' </summary>
        <Flags>
        Public Enum OperatoreRegCassa_Abilitazioni As Long
            Nessuna = 0
            Vendita = 1
            AperturaCassetto = 2
            Sconti = 4
            Maggiorazioni = 8
            AnnulloScontrino = 16
            Correzione = 32
            SospensioneScontrino = 64
        End Enum
#End Region

#Region "Produzione"
        Public Enum RepartoProd_CheckItemResult
            OK = 0
            DescrizioneObbligatoria = 1
        End Enum


#End Region

#Region "Agente"
        ''' <summary>
        ''' CodiceNonUnivoco is 1 here because there is no CodiceObbligatorio member, unlike
        ''' Produttore_CheckItemResult, where it is 2.
        ''' </summary>
        Public Enum Agente_CheckItemResult
            OK = 0
            CodiceNonUnivoco = 1
            DescrizioneObbligatoria = 2
        End Enum

        ''' <summary>
        ''' The first four codes follow the common 0 to 3 pattern, and IBANObbligatorio adds 4.
        ''' </summary>
        Public Enum ContoCorrente_CheckItemResult As Integer
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            IBANObbligatorio = 4
        End Enum
#End Region

#Region "OrdiniForn"
        ''' <summary>
        ''' RataGiaPresente is 1 here and in ClienteFattSchemaPagRata_CheckItemResult.
        ''' </summary>
        Public Enum FornSchemaPagRata_CheckItemResult
            OK = 0
            RataGiaPresente = 1
        End Enum

        Public Enum FornSchemaPag_CheckItemResult
            OK = 0
            DescrizioneObbligatoria = 1
        End Enum

        Public Enum FornDeposito_CheckItemResult As Integer
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
        End Enum
#End Region

#Region "CStabE svi"
        ''' <summary>
        ''' Codes 0 to 9 are explicit, in Short. Shared names shift relative to
        ''' ClienteFatt_CheckItemResult: PartitaIVANonCorretta is 6 here and 5 there, because only
        ''' this enum has CodiceFiscaleObbligatorio at 5.
        ''' </summary>
        Public Enum Fornitore_CheckItemResult As Short
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            DescrizioneObbligatoria = 3
            PartitaIVAObbligatoria = 4
            CodiceFiscaleObbligatorio = 5
            PartitaIVANonCorretta = 6
            CodiceFiscaleNonCorretto = 7
            PartitaIVAGiaAssociata = 8
            CodiceFiscaleGiaAssociato = 9
        End Enum

        ''' <summary>
        ''' All eleven members after None are positional, taking 1 to 11 in listing order; the
        ''' comment lines do not consume numbers. Shared names carry other values in the sibling
        ''' enums: the member at 1 here is 13 in Fornitore_TipoFileDoc and 1 in
        ''' Fornitore_TipoFileOrdini.
        ''' </summary>
        Public Enum Fornitore_TipoFileAnagArt As Short
            None = 0
            Moderna
            Moderna_Rifatturazione
            SidisTelisoftRoma
            ECOR
            Gambardella
            '--- TorteLin
            SidisWinCosmos
            '----- Crai Tirreno
            CraiTirreno
            RensaLiaDismesso
            GruppoBraraRen
            RensaLia
            LeDeliziedelSud
        End Enum

        ''' <summary>
        ''' Every member after None is positional, giving 1 to 43 from top to bottom, with blank
        ''' lines consuming no numbers. The identifier two lines below Bellu contains an accented
        ''' letter, which VB accepts in identifiers.
        ''' </summary>
        Public Enum Fornitore_TipoFileDoc As Short
            None = 0
            SAIS
            PAC
            Maiorana
            Gambardella
            Pilato
            SidisTelisoftRoma
            Crai
            SDA
            NewGrieco
            IngroMarket
            Prodis
            Viscio
            Moderna
            NorroTra
            RensaLia
            MaioranaAffiliato
            DolceCapanna
            Gottardo
            StarHolding
            Pratesi
            BraraRen
            MagoSolProf
            Caramico
            SidisWinCosmos
            Monge
            LeDelizieDelSud
            Bava
            EvbeRex
            OveralGDO
            Petrillo

            Bellu
            CasaPiù
            Vitulano

            BirImport
            TPDocCliente
            DolceCapannaCash
            Fatigati
            Esseci
            Cesar
            GrandiMagazziniJallarix
            GrandiMagazziniJallarixAffiliati
            PremiumPriceItalia
            ApuliaDistribuzione
        End Enum

        ''' <summary>
        ''' The members after None run 1 to 14 by position. The two generic spreadsheet formats are
        ''' fixed at 9999 and 10000, both inside the Short range of -32768 to 32767.
        ''' </summary>
        Public Enum Fornitore_TipoFileOrdini As Short
            None = 0
            Moderna
            NorroTra
            Maiorana
            Gambardella
            TorteLin
            ICLFood
            SigmaLazio
            EvbeRex
            TPOrdini
            Cesar
            GrandiMagazziniTalsano
            RensaLia
            LeDelizieDelSud
            PremiumPriceItalia

            ExcelGenerico = 9999
            ExcelGenericoNumRiga = 10000
        End Enum
#End Region

#Region "ClientiFatt"
        ''' <summary>
        ''' Values are explicit through CodiceFiscaleGiaAssociato (8). The FatturaPA members then
        ''' take 9 to 17 by position, and ErroreGenerico and ErroreWS end at 18 and 19.
        ''' </summary>
        Public Enum ClienteFatt_CheckItemResult As Short
            OK = 0
            CodiceObbligatorio = 1
            CodiceNonUnivoco = 2
            RagioneSocialeObbligatoria = 3
            PartitaIVAObbligatoria = 4
            PartitaIVANonCorretta = 5
            PartitaIVAGiaAssociata = 6
            CodiceFiscaleNonCorretto = 7
            CodiceFiscaleGiaAssociato = 8
            FatturaPA_CognomeObbligatorio
            FatturaPA_IndirizzoSedeNonCorretto
            FatturaPA_IDNazioneObbligatorio
            FatturaPA_TipoObbligatorio
            FatturaPA_CodiceObbligatorio
            FatturaPA_CodiceNonCorretto
            FatturaPA_CodiceEsteroOmesso
            FatturaPA_EsigibilitaIVAObbligatoria
            FatturaPA_IndirizzoPECNonCorretto
            ErroreGenerico
            ErroreWS
        End Enum

        ''' <summary>
        ''' The export formats are positional: Nessuno 0, TPDocCliente 1, PAM_Euritmo 2.
        ''' </summary>
        Public Enum ClienteFatt_TipoFileExportDocVend As Short
            Nessuno = 0
            TPDocCliente
            PAM_Euritmo
        End Enum

        ''' <summary>
        ''' The three choices run 1 to 3 after Nessuno. AbortSelezione is fixed at 999, well away
        ''' from them.
        ''' </summary>
        Public Enum ClienteFatt_TipoStampaDDT As Short
            Nessuno = 0
            Valorizzato
            NonValorizzato
            ChiediSempre
            AbortSelezione = 999
        End Enum

        Public Enum ClienteFattSchemaPagRata_CheckItemResult As Integer
            OK = 0
            RataGiaPresente = 1
        End Enum

        Public Enum ClienteFattSchemaPag_CheckItemResult As Integer
            OK = 0
            DescrizioneObbligatoria = 1
        End Enum
#End Region

#Region "ListiniAcquisto"
        ''' <summary>
        ''' The members are positional: Nessuno 0, Listino 1, SellIn 2. DocAcqRiga_TipoPrezzo starts
        ''' with the same three names and numbers and adds Costo 3 and UltimoCosto 4.
        ''' </summary>
        Public Enum ArtFornPrezzoListino_Tipo As Short
            Nessuno = 0
            Listino
            SellIn
        End Enum
#End Region

#Region "Documenti"

#Region "OpzioniValorizzazioneMovimenti"

#End Region

#Region "DocuAcq"
        ''' <summary>
        ''' Verificato_Trasmesso 1 and DaVerificare 999 recur in DocTrasfMerciTestate_Stato and
        ''' FatturePA_Stato, but only this enum names 0 (Nessuno).
        ''' </summary>
        Public Enum DocAcqTestata_Stato As Short
            Nessuno = 0
            Verificato_Trasmesso = 1
            DaVerificare = 999
        End Enum

        ''' <summary>
        ''' The members are positional from Nessuno 0: Ordine 1, DDT 2, FatturaAcc 3, FatturaDiff 4,
        ''' ResoMerce 5, ScartiRotture 6, CorrezioneGiacenze 7, NotaCredito 8 and RicezioneMerce 9.
        ''' DocVendTestata_Tipo shares Ordine to FatturaDiff at 1 to 4 but orders the rest
        ''' differently, so NotaCredito is 8 here and 5 there, and ResoMerce is 5 here and 6 there.
        ''' </summary>
        Public Enum DocAcqTestata_Tipo As Short
            Nessuno = 0
            Ordine
            DDT
            FatturaAcc
            FatturaDiff

            ResoMerce
            ScartiRotture
            CorrezioneGiacenze

            NotaCredito
            RicezioneMerce
        End Enum

        ''' <summary>
        ''' UltimoCosto is 1 and PrezzoListino follows as 2.
        ''' </summary>
        Public Enum DocAcqTestata_TipoVal As Short
            UltimoCosto = 1
            PrezzoListino
        End Enum

        ''' <summary>
        ''' Codes 0 to 7 are explicit, and DocumentoDuplicato is the last at 7.
        ''' </summary>
        Public Enum DocAcqTestata_CheckItemResult As Integer
            OK = 0
            TipoObbligatorio = 1
            NumeroObbligatorio = 2
            DataObbligatoria = 3
            DataMovErrata = 4
            FornitoreObbligatorio = 5
            PuntoVenditaObbligatorio = 6
            DocumentoDuplicato = 7
        End Enum


        ''' <summary>
        ''' The members are positional: Articolo 1, Valorizzata 2, Nota 3. ArtEspositore is fixed at
        ''' 98 and Espositore follows as 99. DocTrasfMerciRighe_Tipo uses the same first three names
        ''' and numbers.
        ''' </summary>
        Public Enum DocAcqRiga_Tipo As Short
            Articolo = 1
            Valorizzata
            Nota

            ArtEspositore = 98
            Espositore
        End Enum

        ''' <summary>
        ''' The names and numbers (0, 1, 2) are the same as in DocVendRiga_TipoOmaggio, except that
        ''' the zero member is Nessuno here and None there.
        ''' </summary>
        Public Enum DocAcqRiga_TipoOmaggio As Short
            Nessuno = 0
            Omaggio
            OmaggioRivalsaIVA
        End Enum

        ''' <summary>
        ''' The difference kinds are 1 to 3 with no zero member.
        ''' </summary>
        Public Enum RicezioneMerceDiffType As Short
            NoRic = 1
            NoDoc = 2
            QtaDiff = 3
        End Enum

#Region "DocAcqRiga_TipoPrezzo"
        Public Enum DocAcqRiga_TipoPrezzo As Short
            Nessuno = 0
            Listino
            SellIn

            Costo
            UltimoCosto
        End Enum

#End Region

#End Region

#Region "DocTrasfMerci"

        Public Enum DocTrasfMerciTestate_Stato As Short
            Verificato = 1
            DaVerificare = 999
        End Enum

        ''' <summary>
        ''' The members are positional from UltimoPrezzoAcq 1 to PrezzoVendita2 3.
        ''' </summary>
        Public Enum DocTrasfMerci_TipoValorizzazione As Short
            UltimoPrezzoAcq = 1
            PrezzoVendita
            PrezzoVendita2
        End Enum

        ''' <summary>
        ''' Only OK is numbered; the rest count 1 to 6 by position, with ErroreGenerico last at 6.
        ''' </summary>
        Public Enum DocTrasfMerciTestata_CheckItemResult As Short
            OK = 0
            DataObbligatoria
            PuntoVenditaSorgObbligatorio
            PuntoVenditaDestObbligatorio
            PVSorgDestIdentici
            PVSorgDestMagEsterno
            ErroreGenerico
        End Enum

        Public Enum DocTrasfMerciRighe_Tipo As Short
            Articolo = 1
            Valorizzata
            Nota
        End Enum

#End Region

#Region "DocVend"
        ''' <summary>
        ''' After None 0, the members run 1 to 7 by position, with ResoMerce 6 and Preventivo 7.
        ''' DDT_NonFatturato is fixed at 99, away from DDT at 2.
        ''' </summary>
        Public Enum DocVendTestata_Tipo As Short
            None = 0
            ' Vendite
            Ordine
            DDT
            FatturaAcc
            FatturaDiff
            NotaCredito

            ' Rimborsi
            ResoMerce

            Preventivo


            DDT_NonFatturato = 99
        End Enum

        ''' <summary>
        ''' The transport options are positional, 0 to 3. AspettoBeni below also runs 0 to 3 and
        ''' Porto runs 0 to 2.
        ''' </summary>
        Public Enum DocVendTestata_TipoTrasporto As Short
            Nessuno = 0
            Mittente
            Destinatario
            Vettore
        End Enum

        Public Enum DocVendTestata_AspettoBeni As Short
            Nessuno = 0
            Vista
            Scatole
            Cartoni
        End Enum

        Public Enum DocVendTestata_Porto As Short
            Nessuno = 0
            Franco
            Assegnato
        End Enum

        ''' <summary>
        ''' The numbers follow listing position, 0 to 10. For example, NonConfermato is 6, after
        ''' Evaso 3 and Annullato 4, so a comparison such as Stato &gt; Evaso selects by number and
        ''' includes NonConfermato.
        ''' </summary>
        Public Enum DocVendTestata_Stato As Short
            None = 0
            Confermato
            Pronto
            Evaso
            Annullato
            Chiuso_NonRitirato
            NonConfermato
            AttesaPagamento
            Lavorazione
            Sospeso
            Rimborsato
        End Enum

        ''' <summary>
        ''' None 0, InStore 1 and Delivery 2 are the same numbers ComandaTestata_TipoRitiro uses;
        ''' there the zero member is named Nessuno.
        ''' </summary>
        Public Enum DocVendTestata_TipoRitiroOrdine As Short
            None = 0
            InStore
            Delivery
        End Enum

        ''' <summary>
        ''' Values are explicit through ImpostaOltreLimite (12), and ErroreGenerico and ErroreWS
        ''' follow as 13 and 14.
        ''' </summary>
        Public Enum DocVendTestata_CheckItemResult As Short
            OK = 0
            TipoObbligatorio = 1
            NumeroDocumentoObbligatorio = 2
            NumeroDocumentoGiaAssegnato = 3
            DataObbligatoria = 4
            DataConsErrata = 5
            ClienteFattObbligatorio = 6
            ClienteFattDestObbligatorio = 7
            PuntoVenditaObbligatorio = 8
            ModalitaPagamentoObbligatoria = 9
            NominativoObbligatorio = 10
            ImponibileOltreLimite = 11
            ImpostaOltreLimite = 12
            ErroreGenerico
            ErroreWS
        End Enum

        ''' <summary>
        ''' Unlike the CheckItemResult enums, OK is not 0 here: GiaImportato is 0 and OK is 2. A
        ''' zero-initialised DocVendTransform_Result therefore reads as GiaImportato, and result = 0
        ''' means already imported, not success.
        ''' </summary>
        Public Enum DocVendTransform_Result As Integer
            GiaImportato = 0
            TipoDocNonAmmesso = 1
            OK = 2
            Errore = 3
            ErroreWS = 4
        End Enum

#Region "FatturaPA MB"
        Public Enum ClienteFattDestinazione_CheckItemResult
            OK = 0
            IndirizzoSedeNonCorretto = 1
            IDPVGiaAssociato = 2
        End Enum

        ''' <summary>
        ''' The customer kinds are positional, from Nessuno 0 to Associazione 4.
        ''' </summary>
        Public Enum ClienteFatt_FatturaPA_Tipo As Short
            Nessuno = 0
            Ditta
            PubblicaAmministrazione
            ConsumatoreFinale
            Associazione
        End Enum

        Public Enum ClienteFatt_FatturaPA_EsigibilitaIVA As Short
            Nessuno = 0
            IVAImmediata = 1
            IVADifferita = 2
            ScissionePagamenti = 3
        End Enum

        ''' <summary>
        ''' The payment conditions are 1 to 3 with no zero member.
        ''' </summary>
        Public Enum FatturaPA_InfoPagamento_Condizioni
            Rate = 1
            Completo
            Anticipo
        End Enum

        ''' <summary>
        ''' Only Contanti is numbered. Blank lines consume no values, so Assegno is 2 and the rest
        ''' follow one by one to Trattenuta 22; for example, Bonifico is 5, RID is 9, MAV is 13 and
        ''' SEPADirectDebit is 19.
        ''' </summary>
        Public Enum FatturaPA_InfoPagamento_Modalita
            Contanti = 1


            Assegno
            AssegnoCircolare
            ContantiTesoreria

            Bonifico
            Vaglia

            BollettinoBancario
            Carta

            RID
            RID_Utenze
            RID_Veloce
            Riba

            MAV
            Quietanza
            Giroconto

            DomicializzazioneBancaria
            DomicializzazionePostale

            BollettinoPostale

            SEPADirectDebit
            SEPADirectDebitCore
            SEPADirectDebitB2B

            Trattenuta
        End Enum

        ''' <summary>
        ''' Outcome states OK 1, Errore 2 and Warning 3 follow Nessuno by position, and the four
        ''' transmission states are fixed at 996 to 999 in listing order.
        ''' </summary>
        Public Enum FatturaPA_StatoTrasm As Short
            Nessuno = 0
            OK
            Errore
            Warning
            NonTrasmissibile = 996
            NonTrasmessa = 997
            Trasmesso = 998
            DaTrasmettere = 999
        End Enum

        ''' <summary>
        ''' Only OK is numbered; the rest run 1 to 12 by position. For example,
        ''' CodiceSDILunghezzaErrata is 4, DocumentoVuoto is 9 and ErroreGenerico is 12.
        ''' </summary>
        Public Enum DocVendTestata_CheckInfoFatturaPAResult As Short
            OK = 0

            NazioneObbligatoria
            TipoCommittenteObbligatorio
            CodiceSDIObblicatorio
            CodiceSDILunghezzaErrata

            PartitaIVAClienteNonCorretta
            PartitaIVAClienteNonRichiesta

            CodiceFiscaleClienteNonCorretto

            IndirizzoClienteIncompleto

            DocumentoVuoto
            DocumentoDataFutura

            NaturaIVANonAmmessa

            ErroreGenerico
        End Enum

#End Region

#Region "DocVendTipo"
        ''' <summary>
        ''' The document kinds are positional, from Nessuno 0 to Preconto 4.
        ''' </summary>
        Public Enum DocVendTipo As Short
            Nessuno = 0
            ScontrinoFiscale
            Fattura
            DDT
            Preconto
        End Enum
#End Region

        ''' <summary>
        ''' Row kinds 1 to 6 follow Nessuno by position, and ScontoValSubtotale 9998 and Subtotale
        ''' 9999 are fixed at the top. ActionType uses 11 for Subtotal, so the two enums' subtotal
        ''' numbers differ.
        ''' </summary>
        Public Enum DocVendRiga_Tipo As Short
            Nessuno = 0
            Articolo
            ' Sotto Gruppo
            Valorizzata
            Nota
            ' in Uso
            ArtCompostoRagg
            NotaPreparazione
            NotaAutoClienteFatt

            ScontoValSubtotale = 9998
            Subtotale = 9999
        End Enum

        Public Enum DocVendRiga_TipoOmaggio As Short
            None = 0
            Omaggio
            OmaggioRivalsaIVA
        End Enum

        Public Enum DocVendRiga_CheckItemResult As Integer
            OK = 0
            UnitaMisuraObbligatoria = 1
            QuantitaValoreErrata = 2
            AliquotaIVAErrata = 3
            QtaMisuraValoreErrato = 4
        End Enum

        ''' <summary>
        ''' Verificato_Trasmesso is 1 and DaVerificare is 999, and no member names 0.
        ''' </summary>
        Public Enum FatturePA_Stato As Short
            Verificato_Trasmesso = 1
            DaVerificare = 999
        End Enum


        ''' <summary>
        ''' The invoice kinds are positional, from Nessuno 0 to Parcella 6.
        ''' </summary>
        Public Enum FatturePA_Tipo As Short
            Nessuno = 0
            Fattura
            AccontoFattura
            AccontoParcella
            NotaCredito
            NotaDebito
            Parcella
        End Enum


#Region "ComandeDocWS"

        Public Enum ComandaTestata_TipoRitiro As Short
            Nessuno = 0
            InStore
            Delivery
        End Enum

        ''' <summary>
        ''' Stampata is 3 for a header but 2 for a row in ComandaRiga_Stato, because the header has
        ''' an extra Compilazione state at 1.
        ''' </summary>
        Public Enum ComandaTestata_Stato As Short
            Nessuno = 0
            Compilazione
            DaStampare
            Stampata
        End Enum

        ''' <summary>
        ''' Nessuno has no value but comes first, so it is 0. DocWS_Correzione is fixed at 98 and
        ''' DocWS at 99.
        ''' </summary>
        Public Enum ComandaTestata_Tipo As Short
            Nessuno
            DocWS_Correzione = 98
            DocWS = 99
        End Enum

        Public Enum ComandaRiga_Stato As Short
            Nessuno = 0
            DaStampare
            Stampata
        End Enum

        ''' <summary>
        ''' The members are positional: Nessuno 0, Normale 1, Eliminazione 2, Aggiunta 3, Modifica
        ''' 4.
        ''' </summary>
        Public Enum ComandaRiga_Tipo As Short
            Nessuno
            Normale
            Eliminazione
            Aggiunta
            Modifica
        End Enum
#End Region

#End Region

#End Region

#Region "Ecommerce"

        ''' <summary>
        ''' Data is 1 and DataOra follows as 2, with no zero member.
        ''' </summary>
        Public Enum SydadexWEB_B2B_DataConsegnaFormato As Short
            Data = 1
            DataOra
        End Enum

#End Region

#Region "Inventario"
        Public Enum Inventario_Stato As Short
            Nessuno = 0
            ' Entrambe variano solo la giac
            Attualizzato = 1
            DaVerificare = 999
        End Enum

        Public Enum Inventario_Tipo As Short
            Nessuno = 0
            ' Variazione della giacenza all'interno dello stato di attuazione corrente
            Rotazione = 1
            ' Azzera il valore della giac e imposta zero come attuazione corrente, poi eroga con valore assoluto
            Totale = 2
        End Enum

        ''' <summary>
        ''' The document kinds are positional, from Acquisto 1 to Vendita 4.
        ''' </summary>
        Public Enum ArtStoricoLotti_TipoDoc As Short
            Acquisto = 1
            TrasfMerci
            Produzione
            Vendita
        End Enum

#Region "InventarioRow"
#End Region

#End Region

#Region "ArtPuntoVenditaMovimento_Tipo"
        ''' <summary>
        ''' The members are positional from Scontrino 1 to DiBaVend 11. The comment line above
        ''' DiBaVend consumes no number, so DiBaVend directly follows ResoMerceClienteFatt at 10.
        ''' </summary>
        Public Enum ArtPuntoVenditaMovimento_Tipo As Short
            Scontrino = 1
            DocAcq
            Inventario
            InvRotazione
            DocVend
            TrasfMerci
            ResoMerceForn
            UscitaProd
            EntrataProd
            ResoMerceClienteFatt
            '----
            DiBaVend
        End Enum
#End Region

#Region "ArtStoricoLotti_TipoProd"
        ''' <summary>
        ''' Altro is 0, so an unset product kind reads as Altro.
        ''' </summary>
        Public Enum ArtStoricoLotti_Tipo As Short
            Altro = 0
            Carne = 1
            Pesce = 2
        End Enum
#End Region

#Region "HoReCaArtComposto"
        Public Enum ArtHoReCaArtComposto_TipoEntitaAnag As Integer
            Articolo = 1
            Variante = 2
            ScalaCoperto = 3
        End Enum

        ''' <summary>
        ''' The calculation modes are explicit, 1 to 5, with no zero member.
        ''' </summary>
        Public Enum ArtPVHoReCa_TipoCalcoloPrzArtCombinazione As Integer
            RichiestaPrezzo = 1
            PrezzoMax = 2
            Mediata = 3
            PrezzoFisso = 4
            Aritmetica = 5
        End Enum

#End Region

#Region "Enum Flags"

        ''' <summary>
        ''' Day n of the month is bit n - 1, with value 2^(n - 1): Primo is 1, Quindicesimo is 2^14
        ''' = 16384 and Trentunesimo is 2^30 = 1073741824. All 31 days together are 2^31 - 1 =
        ''' 2147483647, which is Integer.MaxValue. Days 1 and 15 combine as 1 Or 16384 = 16385.
        ''' </summary>
        <Flags>
        Public Enum GiorniMese As Integer
            None = 0
            Primo = 1
            Secondo = 2
            Terzo = 4
            Quarto = 8
            Quinto = 16
            Sesto = 32
            Settimo = 64
            Ottavo = 128
            Nono = 256
            Decimo = 512
            Undicesimo = 1024
            Dodicesimo = 2048
            Tredicesimo = 4096
            Quattordicesimo = 8192
            Quindicesimo = 16384
            Sedicesimo = 32768
            Diciassettesimo = 65536
            Diciottesimo = 131072
            Diciannovesimo = 262144
            Ventesimo = 524288
            Ventunesimo = 1048576
            Ventiduesimo = 2097152
            Ventitreesimo = 4194304
            Ventiquattresimo = 8388608
            Venticinquesimo = 16777216
            Ventiseiesimo = 33554432
            Ventisettesimo = 67108864
            Ventottesimo = 134217728
            Ventinovesimo = 268435456
            Trentesimo = 536870912
            Trentunesimo = 1073741824
        End Enum


        ''' <summary>
        ''' Month m is bit m - 1, from Gennaio 1 to Dicembre 2048 = 2^11, so all twelve months
        ''' together are 4095, within the Short range. For m = 4, 1 &lt;&lt; 3 gives 8, which is
        ''' Aprile.
        ''' </summary>
        <Flags>
        Public Enum MesiAnno As Short
            None = 0
            Gennaio = 1
            Febbraio = 2
            Marzo = 4
            Aprile = 8
            Maggio = 16
            Giugno = 32
            Luglio = 64
            Agosto = 128
            Settembre = 256
            Ottobre = 512
            Novembre = 1024
            Dicembre = 2048
        End Enum


        ''' <summary>
        ''' Lunedi is bit 0 (1) and Domenica is bit 6 (64), so the whole week is 127, which fits the
        ''' Byte type. System.DayOfWeek numbers Sunday 0 and Monday 1, so for a DayOfWeek d the
        ''' matching bit is 1 &lt;&lt; ((d + 6) Mod 7): Monday gives 1 and Sunday gives 64.
        ''' </summary>
        <Flags>
        Public Enum GiorniSettimana As Byte
            None = 0
            Lunedi = 1
            Martedi = 2
            Mercoledi = 4
            Giovedi = 8
            Venerdi = 16
            Sabato = 32
            Domenica = 64
        End Enum
#End Region

#Region "RaccoltaFid"
#End Region

#Region "RegCassa"
#End Region

#Region "Scontrini"

        ''' <summary>
        ''' The receipt states run 0 to 3. ScontrinoDettaglio_Stato inserts Storno at 3, so Sospeso
        ''' is 3 here and 4 there.
        ''' </summary>
        Public Enum Scontrini_Stato As Short
            None = 0
            Valido
            Annullato
            Sospeso

        End Enum

        ''' <summary>
        ''' VenditaB is fixed at 9999, so AperturaCassiere needs its explicit 2 to bring counting
        ''' back down; without it, AperturaCassiere would be 10000. From 2, ChiusuraCassiere is 3,
        ''' InizioPausaCassiere 4, FinePausaCassiere 5 and AnnulloTelematico 6, and the explicit
        ''' Prelievo 7 and Versamento 8 continue that sequence.
        ''' </summary>
        Public Enum Scontrini_Tipo As Short
            None = 0

            ' Vendita
            Vendita
            VenditaB = 9999

            ' Fasi di Cassa
            AperturaCassiere = 2
            ChiusuraCassiere

            InizioPausaCassiere
            FinePausaCassiere

            ' Annullo Ordini
            AnnulloTelematico
            Prelievo = 7
            Versamento = 8
            ChiusuraSerale = 9998

        End Enum

#Region "ScontrinoDettaglio"
        ''' <summary>
        ''' Storno takes 3 by position and pushes Sospeso to 4.
        ''' </summary>
        Public Enum ScontrinoDettaglio_Stato As Short
            None = 0
            Valido
            Annullato
            Storno
            Sospeso

        End Enum

        ''' <summary>
        ''' Vendita 1 to Premio_RitiroPrenotazione 6 are positional. Tender is fixed at 7, with
        ''' Prelievo 8 and Versamento 9 after it, one higher than in Scontrini_Tipo. The last three
        ''' rows sit at 997 to 999.
        ''' </summary>
        Public Enum ScontrinoDettaglio_Tipo As Short
            Vendita = 1
            Reso
            Offerta
            Premio_RitiroImmediato
            Premio_Prenotazione
            Premio_RitiroPrenotazione

            Tender = 7
            Prelievo
            Versamento
            ' Vendita PD
            VendArtRaggruppamento = 997
            ScontoSubTotDaVentilare = 998
            InfoChiusuraSerale = 999
        End Enum

        ''' <summary>
        ''' Automatico is 1 and Manuale 2. In ScontrinoDettaglio_TipoInput below, Scanner is 1 and
        ''' Tastiera 2; in both enums None is 0.
        ''' </summary>
        Public Enum ScontrinoDettaglio_TipoPrezzo As Short
            None = 0

            Automatico = 1
            Manuale

        End Enum

        Public Enum ScontrinoDettaglio_TipoInput As Short
            None = 0
            Scanner = 1
            Tastiera
        End Enum

        ''' <summary>
        ''' Tender kinds 1 to 6 are positional, ECommerce and Rientri are fixed at 253 and 254, and
        ''' 7 to 252 are unassigned.
        ''' </summary>
        Public Enum ScontrinoDettaglio_TipoTender As Short
            Contanti = 1
            Assegni
            CartaCredito
            BuoniPasto
            Bancomat
            Credito
            ECommerce = 253
            Rientri = 254
        End Enum
#End Region

        ''' <summary>
        ''' Error is a VB keyword, hence the brackets. ErroreWS follows it as 2.
        ''' </summary>
        Public Enum Scontrino_CheckItemResult As Short
            OK = 0
            [Error] = 1
            ErroreWS
        End Enum

#End Region

#Region "Tessera Fidelity"
#End Region

        ''' <summary>
        ''' True is 0, which reverses VB's Boolean conversion, where 0 is False and any other number
        ''' is True. CBool(CInt(ThreeValueBooleanResult.True)) is False, while False (1) and Error
        ''' (2) both convert to True. All three members are bracketed because their names are
        ''' keywords.
        ''' </summary>
        Public Enum ThreeValueBooleanResult As Integer
            [True] = 0
            [False] = 1
            [Error] = 2
        End Enum

#Region "ToDoList"
        ''' <summary>
        ''' No value is given anywhere, so the codes are positional from 0: ArtDaVerificare 0,
        ''' DocMagazzinoDaVerificare 7, DateScadenza 15 and TermCollOffTaglioPrzImport 18. Because 0
        ''' is a real test code and not a None member, a default-initialised value names
        ''' ArtDaVerificare.
        ''' </summary>
        Public Enum ToDoList_TestCodes As Integer
            ArtDaVerificare
            VarArt
            VarOfferte
            OfferteDaAttivare
            OfferteDaDisattivare
            EtichetteScaffale
            EtichetteProdotto
            DocMagazzinoDaVerificare
            OrdiniClienteEvadere
            FatturaPA_DaTrasmettere
            FatturaPA_InErrore
            FatturePA_Passive_DaVerificare
            DC_Mancanti
            DC_InfoIVAMancanti
            DC_AnomalieChiusureFiscali
            DateScadenza

            TermCollImport
            TermCollListeInventarioImport
            TermCollOffTaglioPrzImport
        End Enum

        ''' <summary>
        ''' None is 0, and Positive, Negative and Error are 1 to 3.
        ''' </summary>
        Public Enum ToDoList_CheckResults As Short
            None = 0
            Positive = 1
            Negative = 2
            [Error] = 3
        End Enum

        Public Enum ToDoListAction_Tipo As Integer
            None = 0
            DocMagazzinoDaVerificare
        End Enum

#End Region

#Region "SyncAnag"
        Public Enum SyncAnagItem_Stato As Short
            None = 0
            ToUpload
            Uploaded
        End Enum

        ''' <summary>
        ''' None is 0 by position. The members under the Cassa comment run 1 to 5,
        ''' SydadexAnagSecondarie is fixed at 999, and the ECommerce members start at 20000, with
        ''' ECommerceDelArt at 20001, below the Short limit of 32767.
        ''' </summary>
        Public Enum SyncAnagItem_Tipo As Short
            None

            '--- Cassa
            SydadexVarArt = 1
            SydadexDelArtCodCassa
            SydadexDelArtCodBilancia

            SydadexVarOfferta
            SydadexDelOfferta


            SydadexAnagSecondarie = 999

            '--- Commerce
            ECommerceVarArt = 20000
            ECommerceDelArt

        End Enum

        ''' <summary>
        ''' None is 0, and VarArt_Warning 1 and VarArt_Error 2 follow.
        ''' </summary>
        Public Enum SyncAnagAcquisizioneLog_Tipo As Short
            None

            VarArt_Warning = 1
            VarArt_Error
        End Enum
#End Region

#Region "SyncCron"


#End Region

#Region "RemoteCmd"
        ''' <summary>
        ''' None is 0 by position, Request_Status is 1 and Exec_EOD is 999. StatusType below uses
        ''' the same 0, 1 and 999 layout.
        ''' </summary>
        Public Enum RemoteCmdType As Short
            None
            Request_Status = 1
            Exec_EOD = 999
        End Enum

        ''' <summary>
        ''' The members are positional from None 0: Connecting 1, Connected 2, CmdReceived 3,
        ''' Running 4 and Executed 5, then Offline 6 through GenericError 12.
        ''' </summary>
        Public Enum RemoteCmd_ExecStatusType As Short
            None
            Connecting
            Connected
            CmdReceived
            Running
            Executed
            Offline
            UnknownCmd
            WrongCmdStructure
            IncorrectCmdParams
            ExecError
            Timeout
            GenericError
        End Enum

        Public Enum StatusType As Short
            None
            DocOpen = 1
            EODInProgress = 999
        End Enum

#End Region

#Region "Docs Bridge"
        ''' <summary>
        ''' The members are positional from None 0: SoloUnaVolta 1, then Giornaliero to Annuale 2 to
        ''' 5, TimeIntervalMinuti 6 and Manuale 7.
        ''' </summary>
        Public Enum TriggerTipo As Short
            None = 0

            SoloUnaVolta = 1

            Giornaliero
            Settimanale
            Mensile
            Annuale

            TimeIntervalMinuti

            Manuale
        End Enum

#End Region

#Region "FileName Header Bridge"
        ''' <summary>
        ''' Every member is assigned explicitly and no value repeats, but the listing is out of
        ''' numeric order: 83 and 84 come after 90, and 81 and 82 sit among the 90s. Articolo is 0,
        ''' so a zero-initialised record type reads as Articolo. Unused numbers include 9, 21, 33 to
        ''' 39, 42 to 49, 54 to 58, 62 to 69, 71 to 79, 86 and 87.
        ''' </summary>
        Public Enum FlussiSydadex_TipoRecord As Short
            ' Vendita Offerte PV
            Articolo = 0

            CodiceCassa = 1
            CodiceBilancia = 2
            InfoECommerce = 3

            '--- Fisco e Horeca
            DiBaVend = 4

            '--- Horeca
            ArtHoReCa = 5
            ArtHoReCaArtComposto = 6

            '--- ECommerce
            ImgECommerce = 7

            '--- Offerte e Clusters
            ArtPrezziVendCluster = 8

            OffertaTestata = 10
            OffertaDettaglio = 11

            ClusterPrezzi = 12

            Provenienza = 13

            ' Facoltativo
            Composizione = 14

            '-
            GruppoArticoli = 15

            '-
            RepartoCassa = 16

            ' Gruppi, Clienti e Fornitori
            '---
            Categoria = 17
            Classe = 18
            SottoClasse = 19

            '--- Entita Magazzino
            Fornitore = 20
            ArticoloFornitore = 22
            Produttore = 23

            '-- Etichette
            LayoutEtichette = 24

            ArtFornPrzListino = 25


            ' Coupons
            Coupon = 26
            CouponMsgScontrino = 27
            CouponSogliaSpesa = 28
            CouponValBenegicio = 29
            CouponArt = 30
            CouponRepCassa = 31
            CouponCatTessFid = 32
            HoReCaCentroPreparazione = 40
            HoReCaReparto = 41

            ' Fidelity
            RaccoltaFidelity = 50
            AccumulatoreFidelity = 51
            CircuitoTessereFidelity = 52
            CategoriaTessereFidelity = 53

            '--- Clienti e Tessere
            ClienteFidelity = 59
            TesseraFidelity = 60
            MovTessFid = 61

            OperazioneCentralizzazione = 70
            LottoArticolo = 80
            ArtDateScadenza = 85
            Inventario = 88
            ListaInventario = 89
            ArtListaInventario = 90

            '-- ChiusuraSerale
            ChiusuraSerale = 83
            RiepilogoIVACasse = 84


            '-- Scontrini
            TestataScontrino = 91
            DettaglioScontrino = 92

            '--- Documenti
            DocAcqTestata = 93
            DocAcqRiga = 94
            '-- FatturaPA
            DocVendRiepilogoIVA = 81
            DocVendInfoFatturaPA = 82
            DocVendTestata = 95
            DocVendRiga = 96
            ClienteFatt = 97
            DocTrasfMerciTestata = 98
            DocTrasfMerciRiga = 99
        End Enum
#End Region

#Region "Remote Ptr"
        ''' <summary>
        ''' OnlyExport is 0, so it is the default, and Mail 1 and FTP 2 follow by position.
        ''' </summary>
        Public Enum FornPuntoVendita_TipoTrasmOrdine As Integer
            OnlyExport = 0
            Mail
            FTP
        End Enum

        ''' <summary>
        ''' OK = 0 is the only member, so any other value cast to this type has no name.
        ''' </summary>
        Public Enum FornPuntoVendita_CheckItemResult As Integer
            OK = 0
        End Enum
#End Region

#Region "WinComp"
#End Region

#Region "To Upload"
#End Region

#Region "Documento"
#End Region

#Region "TestoDocu"
#End Region

#Region "RigaDoc"
#End Region

#Region "Documento"
#End Region

#Region "Riga Documento"
#End Region

#Region "ArtScheda"
#End Region

#Region "ArtSchedaCodBar"
#End Region

#Region "AlternateKey_ArtSchedaListino"
#End Region

#Region "ArtSchedaListino"
#End Region

#Region "Gestione Anagrafiche Articoli"

#Region "Articoli"
#End Region

#Region "Duplicazione Dati"
#End Region

#End Region

        ''' <summary>
        ''' Only the first member is numbered (1); the other eight follow by position up to 9, and
        ''' blank lines skip no numbers. 0 has no member, so an uninitialised value matches no
        ''' export type.
        ''' </summary>
        Public Enum ExportContabilita_Tipo As Integer
            EvnoLin = 1
            NorroTra
            TorteLin

            SollaRio

            CalraNoCMD

            GrandiMagazziniTalsano

            EvbeRex

            GruppoBraraRen

            RensaLia

        End Enum

#Region "CassaRT"

#Region "EDrawer"
        ''' <summary>
        ''' None is 0 and the single device type is 1.
        ''' </summary>
        Public Enum EDrawer_Tipo As Short
            None = 0
            Cashmatic = 1


        End Enum

        ''' <summary>
        ''' Operations 1 to 9 are explicit and contiguous, and the four snapshot members are fixed
        ''' at 996 to 999.
        ''' </summary>
        Public Enum EDrawerTransaction_Tipo As Short
            None = 0
            Pagamento = 1
            Ricarica = 2
            Prelievo = 3
            Cambio = 4
            Deposito = 5
            Svuota = 6
            SvuotaEsclusoFondoCassa = 7
            SvuotaCashbox = 8
            CorrezioneLivelli = 9
            GiacenzaCashbox = 996
            GiacenzaSOD = 997
            FondoCassaSOD = 998
            InventarioSOD = 999
        End Enum

        ''' <summary>
        ''' The detail kinds are explicit, 0 to 7, with no gaps.
        ''' </summary>
        Public Enum EDrawerTransactionDetails_Tipo As Short
            None = 0
            Inseriti = 1
            Erogati = 2
            Trasferiti = 3
            InventarioRecycler = 4
            InventarioCashbox = 5
            FondoCassaConfigurato = 6
            FondoCassaReale = 7
        End Enum

#End Region

#End Region

#Region "Verifiche Cassa"
#End Region

#Region "Docs Touch"

        ''' <summary>
        ''' None is 0, Cassa 1 and OrdineClienteWS 2. DocsTouchJournalRow_Tipo below runs 0 to 3.
        ''' </summary>
        Public Enum DocsTouchJournalRow_TipoDoc As Short
            None = 0
            Cassa = 1
            OrdineClienteWS = 2
        End Enum

        Public Enum DocsTouchJournalRow_Tipo As Short
            None = 0
            Normal = 1
            Customer = 2
            CustomerAllergies = 3


        End Enum

#End Region

#Region "Batch"

#End Region

    End Module

End Namespace
