/*
 * Holds the program's fixed code lists as enums nested inside Enumerati, so callers name them as
 * Enumerati.X and work with the numeric value behind each member. Most enums set explicit values
 * and a short underlying type. Those without explicit values, chiefly the CheckItemResult and
 * check-result lists, number their members from 0 in declaration order with OK first. There is no
 * shared state and no call order: apart from an empty public constructor the class contains only
 * enums, whose members are compile-time constants.
 */
namespace Sydadex.Base
{
    /// <summary>
    /// Enumerati has no fields or methods of its own and acts only as a container. Each nested
    /// enum's full name is Enumerati.&lt;Name&gt;, so moving an enum out of the class changes every
    /// qualified reference to it.
    /// </summary>
    public class Enumerati
    {
        /// <summary>
        /// The empty public constructor allows an instance to be created, but nothing here needs
        /// one: the nested enums are reached through the type name alone.
        /// </summary>
        public Enumerati() { }

        /// <summary>
        /// A top-level code keeps its digit, and a sub-code is the parent times ten plus its
        /// suffix: N2_1 is 2*10+1 = 21 and N6_9 is 6*10+9 = 69. Values stay unique because
        /// top-level codes are 1–7 and sub-codes 21–69. Source order groups each parent with its
        /// children, but Enum.GetValues sorts by value and returns N1…N7 before N2_1. Nessuno = 0
        /// is the default of the type.
        /// </summary>
        public enum AliquoteIVA_FatturaPA_Natura : short
        {
            Nessuno = 0,
            N1 = 1,
            N2 = 2,
            N2_1 = 21,
            N2_2 = 22,
            N3 = 3,
            N3_1 = 31,
            N3_2 = 32,
            N3_3 = 33,
            N3_4 = 34,
            N3_5 = 35,
            N3_6 = 36,
            N4 = 4,
            N5 = 5,
            N6 = 6,
            N6_1 = 61,
            N6_2 = 62,
            N6_3 = 63,
            N6_4 = 64,
            N6_5 = 65,
            N6_6 = 66,
            N6_7 = 67,
            N6_8 = 68,
            N6_9 = 69,
            N7 = 7,
        }

        /// <summary>
        /// Has the same names and numbers as ArtCodiceCassa_Stato, but with no underlying type it
        /// is an int rather than a short. Moving between the two goes by number:
        /// (ArtCodiceCassa_Stato)(short)ArtCodiceBilancia_Stato.Variato gives Variato because both
        /// are 1.
        /// </summary>
        public enum ArtCodiceBilancia_Stato
        {
            Nessuno = 0,
            Variato = 1,
            DaCancellare = 2,
            Cancellato = 3,
            Nuovo = 4,
            /// <summary>
            /// 98 and 99 sit apart from the 0–4 run, so a range test on 0–4 does not include these
            /// two members.
            /// </summary>
            VarNonApplicata = 98,
            VarApplicata = 99
        }

        /// <summary>
        /// There is no member at 0. default(ArtCodiceBilancia_Tipo), or a field never assigned,
        /// holds 0, which matches neither VenditaPeso nor VenditaCorpo and fails Enum.IsDefined.
        /// </summary>
        public enum ArtCodiceBilancia_Tipo : short
        {
            VenditaPeso = 1,
            VenditaCorpo = 2,
        }

        /// <summary>
        /// Values come from declaration order: OK is 0, so a default result reads as OK, and
        /// CategoriaFidelityErrata is 10. Inserting a member before the end shifts every later
        /// number. This matters wherever the number rather than the name is stored or compared.
        /// </summary>
        public enum ArtCodiceCassa_CheckItemResult : short
        {
            OK,
            CodiceObbligatorio,
            CodiceNonNumerico,
            EAN_UPC_LunghezzaCodiceErrata,
            EAN_UPC_CheckDigitErrato,
            EAN_BILANCIA_LunghezzaCodiceErrata,
            EAN_BILANCIA_CifraInizialeErrata,
            PLU_BREVE_LunghezzaCodiceErrata,
            CostoPuntiErrato,
            RaccoltaFidelityErrata,
            CategoriaFidelityErrata,
        }

        /// <summary>
        /// Uses the same statuses as ArtCodiceBilancia_Stato (0–4, 98, 99) but is backed by a
        /// short.
        /// </summary>
        public enum ArtCodiceCassa_Stato : short
        {
            Nessuno = 0,
            Variato = 1,
            DaCancellare = 2,
            Cancellato = 3,
            Nuovo = 4,
            VarNonApplicata = 98,
            VarApplicata = 99
        }

        /// <summary>
        /// Nessuno = 0 is the default, and the kinds run 1–7 with no gaps. Every number is set
        /// explicitly, so reordering these lines changes no stored value.
        /// </summary>
        public enum ArtCodiceCassa_Tipo : short
        {
            Nessuno = 0,
            EAN_UPC = 1,
            PLU_Breve = 2,
            EAN_Bilancia = 3,
            Alfanumerico = 4,
            EAN_Cartone = 5,
            EAN_Bilancia_Qta = 6,
            Premio_Fidelity = 7,
        }

        /// <summary>
        /// Shares Nessuno, Listino and SellIn (0–2) with DocAcqRiga_TipoPrezzo, so a cast between
        /// the two lands on the same-named member only for 0–2. Costo and UltimoCosto exist only in
        /// that other enum.
        /// </summary>
        public enum ArtFornPrezzoListino_Tipo : short
        {
            Nessuno = 0,
            Listino = 1,
            SellIn = 2,
        }

        /// <summary>
        /// Movement kinds start at 1 and have no zero member, so an unset value is unnamed. Numbers
        /// 1–11 are contiguous, so adding a new kind at 12 keeps all existing values.
        /// </summary>
        public enum ArtPuntoVenditaMovimento_Tipo : short
        {
            Scontrino = 1,
            DocAcq = 2,
            Inventario = 3,
            InvRotazione = 4,
            DocVend = 5,
            TrasfMerci = 6,
            ResoMerceForn = 7,
            UscitaProd = 8,
            EntrataProd = 9,
            ResoMerceClienteFatt = 10,
            DiBaVend = 11,
        }

        /// <summary>
        /// Altro = 0 is the default of the type, so an unassigned lot kind reads as Altro.
        /// </summary>
        public enum ArtStoricoLotti_Tipo : short
        {
            Altro = 0,
            Carne = 1,
            Pesce = 2,
        }

        /// <summary>
        /// Starts at 1 with no zero member, so default(ArtStoricoLotti_TipoDoc) is an unnamed 0.
        /// </summary>
        public enum ArtStoricoLotti_TipoDoc : short
        {
            Acquisto = 1,
            TrasfMerci = 2,
            Produzione = 3,
            Vendita = 4,
        }

        /// <summary>
        /// Extends the 0–4, 98, 99 status set with 998 and 999, well inside short's range of -32768
        /// to 32767. The other status enums stop at 99, so casting NonTrattato or DaVerificare into
        /// ArtCodiceCassa_Stato gives an unnamed value.
        /// </summary>
        public enum Articolo_CodStato : short
        {
            Nessuno = 0,
            Variato = 1,
            DaCancellare = 2,
            Cancellato = 3,
            Nuovo = 4,
            VarNonApplicata = 98,
            VarApplicata = 99,
            NonTrattato = 998,
            DaVerificare = 999,
        }

        /// <summary>
        /// Standard through Raggruppamento run 1–10 without gaps, while Variante sits at 999.
        /// Enum.GetValues therefore lists Variante last, and a 1–10 range test leaves it out.
        /// </summary>
        public enum Articolo_HoReCaTipoArt : short
        {
            Nessuno = 0,
            Standard = 1,
            Coperto = 2,
            PastoConvenzionato = 3,
            BuonoPasto = 4,
            PrezzoZero = 5,
            Provvisorio = 6,
            Macro = 7,
            Menu = 8,
            Combinazione = 9,
            Raggruppamento = 10,
            Variante = 999,
        }

        /// <summary>
        /// Has the same names and numbers (1–4) as ComponentiDiBa_TipoUtilizzo, but this enum is
        /// short and that one int. Neither has a zero member.
        /// </summary>
        public enum Articolo_TipoVend : short
        {
            Corpo = 1,
            Misura_Peso = 2,
            Misura_Lunghezza = 3,
            Misura_Volume = 4,
        }

        /// <summary>
        /// OK = 0 and RataGiaPresente = 1 come from declaration order.
        /// FornSchemaPagRata_CheckItemResult has the same pair, but the two are distinct types and
        /// need an explicit cast to convert.
        /// </summary>
        public enum ClienteFattSchemaPagRata_CheckItemResult
        {
            OK,
            RataGiaPresente,
        }

        /// <summary>
        /// OK = 0 and DescrizioneObbligatoria = 1 come from position. FornSchemaPag_CheckItemResult
        /// repeats the pair.
        /// </summary>
        public enum ClienteFattSchemaPag_CheckItemResult
        {
            OK,
            DescrizioneObbligatoria,
        }

        /// <summary>
        /// Nessuno = 0 is the default, so an unset field is distinct from all three named states at
        /// 1–3.
        /// </summary>
        public enum ClienteFatt_FatturaPA_EsigibilitaIVA : short
        {
            Nessuno = 0,
            IVAImmediata = 1,
            IVADifferita = 2,
            ScissionePagamenti = 3,
        }

        /// <summary>
        /// Nessuno = 0 is the default, and the four kinds run 1–4.
        /// </summary>
        public enum ClienteFatt_FatturaPA_Tipo : short
        {
            Nessuno = 0,
            Ditta = 1,
            PubblicaAmministrazione = 2,
            ConsumatoreFinale = 3,
            Associazione = 4,
        }

        public enum ClienteFatt_TipoFileExportDocVend : short
        {
            Nessuno = 0,
            TPDocCliente = 1,
            PAM_Euritmo = 2,
        }

        /// <summary>
        /// AbortSelezione = 999 sits apart from the 0–3 print choices, so a value test tells it
        /// from any of them.
        /// </summary>
        public enum ClienteFatt_TipoStampaDDT : short
        {
            Nessuno = 0,
            Valorizzato = 1,
            NonValorizzato = 2,
            ChiediSempre = 3,
            AbortSelezione = 999,
        }

        /// <summary>
        /// Starts at 1 with NonDichiarato, so the zero default is not a member. An unset field is
        /// therefore different from NonDichiarato.
        /// </summary>
        public enum ClienteFid_LivelloIstruzione : short
        {
            NonDichiarato = 1,
            ElementareMedia = 2,
            MediaSuperiore = 3,
            Laurea = 4,
        }

        /// <summary>
        /// Also starts at 1 with NonDichiarata and runs 1–13 without gaps. 0 is unnamed.
        /// </summary>
        public enum ClienteFid_Professione : short
        {
            NonDichiarata = 1,
            Casalinga = 2,
            Impiegato = 3,
            Operaio = 4,
            Pensionato = 5,
            Imprenditore = 6,
            Dirigente = 7,
            Commercialista = 8,
            Autonomo = 9,
            Professionista = 10,
            Insegnante = 11,
            Studente = 12,
            Altro = 13,
        }

        /// <summary>
        /// Only 1 and 2 are named. Enum.IsDefined returns false for 0 and for any other number.
        /// </summary>
        public enum ClienteFid_Sesso : short
        {
            Maschio = 1,
            Femmina = 2,
        }

        /// <summary>
        /// Runs 1–6, with NonDichiarato at 1 and no zero member.
        /// </summary>
        public enum ClienteFid_StatoCivile : short
        {
            NonDichiarato = 1,
            NubileCelibe = 2,
            Sposato = 3,
            Convivente = 4,
            SeparatoDivorziato = 5,
            Vedovo = 6,
        }

        /// <summary>
        /// Runs 1–5 with no zero member.
        /// </summary>
        public enum ClienteFid_Titolo : short
        {
            Sig = 1,
            Sig_ra = 2,
            Sig_na = 3,
            Dott = 4,
            Avv = 5,
        }

        /// <summary>
        /// Its 18 members are numbered 0–17 by position: OK is 0, CodiceObbligatorio 1 and
        /// FatturaPA_IndirizzoPECNonCorretto 17. Adding a result anywhere but the end renumbers
        /// everything below it.
        /// </summary>
        public enum ClientiFatt_CheckItemResult : short
        {
            OK,
            CodiceObbligatorio,
            CodiceNonUnivoco,
            RagioneSocialeObbligatoria,
            PartitaIVAObbligatoria,
            PartitaIVANonCorretta,
            PartitaIVAGiaAssociata,
            CodiceFiscaleNonCorretto,
            CodiceFiscaleGiaAssociato,
            FatturaPA_CognomeObbligatorio,
            FatturaPA_IndirizzoSedeNonCorretto,
            FatturaPA_IDNazioneObbligatorio,
            FatturaPA_TipoObbligatorio,
            FatturaPA_CodiceObbligatorio,
            FatturaPA_CodiceNonCorretto,
            FatturaPA_CodiceEsteroOmesso,
            FatturaPA_EsigibilitaIVAObbligatoria,
            FatturaPA_IndirizzoPECNonCorretto,
        }

        /// <summary>
        /// Only 1 and 2 are named, so the zero default is unnamed.
        /// </summary>
        public enum ComponentiDiBa_Tipo : short
        {
            MateriaPrima = 1,
            CostoProduzione = 2,
        }

        /// <summary>
        /// With no underlying type this is an int, though its numbers match the short
        /// Articolo_TipoVend.
        /// </summary>
        public enum ComponentiDiBa_TipoUtilizzo
        {
            Corpo = 1,
            Misura_Peso = 2,
            Misura_Lunghezza = 3,
            Misura_Volume = 4,
        }

        /// <summary>
        /// Uses the same numbers as CouponRepCassa_Tipo. CouponSogliaSpesa_Tipo shares Emissione =
        /// 1 and Redenzione = 2 but has no None member.
        /// </summary>
        public enum CouponArt_Tipo : short
        {
            None = 0,
            Emissione = 1,
            Redenzione = 2,
        }

        /// <summary>
        /// Alignment codes 1–3 with no zero member. The blank lines between members mean nothing to
        /// the compiler.
        /// </summary>
        public enum CouponMsgScontrino_Allinea : short
        {
            Sinistra = 1,

            Centro = 2,

            Destra = 3,
        }

        /// <summary>
        /// Style codes 1–4 with no zero member, so the default value is unnamed.
        /// </summary>
        public enum CouponMsgScontrino_Stile : short
        {
            Normale = 1,

            Grassetto = 2,

            Barcode = 3,

            Logo = 4,
        }

        public enum CouponRepCassa_Tipo : short
        {
            None = 0,
            Emissione = 1,
            Redenzione = 2,
        }

        /// <summary>
        /// Unlike CouponArt_Tipo and CouponRepCassa_Tipo, this has no member at 0, so its default
        /// is unnamed.
        /// </summary>
        public enum CouponSogliaSpesa_Tipo : short
        {
            Emissione = 1,
            Redenzione = 2,
        }

        /// <summary>
        /// Calculation kinds run 1–4. The zero default of the type is not one of them.
        /// </summary>
        public enum Coupon_Beneficio_CodTipoCalcolo : short
        {
            ValFisso = 1,       // 'Valore Fisso.
            ValPercSpesa = 2,   // 'Percentuale Importo Scontrino.
            ValPercArticoli = 3,    // '%Art.
            ValPercReparti = 4, // '%Rep.
        }

        /// <summary>
        /// Only 1 and 2 are named, so 0 is unnamed.
        /// </summary>
        public enum Coupon_Beneficio_CodTipoImportoCalcolo : short
        {
            ImportoScontrinoEmissione = 1,
            ImportoScontrinoRedenzione = 2,
        }

        /// <summary>
        /// Redemption kinds 1–3 with no zero member.
        /// </summary>
        public enum Coupon_RedenzioneTipo : short
        {
            ScontoVal = 1,
            ScontoPerc = 2,
            Tender = 3,
        }

        /// <summary>
        /// Only 1 and 2 are named, so the default is unnamed.
        /// </summary>
        public enum Coupon_Tipo : short
        {
            Bruciato = 1,
            AlPortatore = 2,
        }

        /// <summary>
        /// Row kinds 1–3 are contiguous, while ArtEspositore = 98 and Espositore = 99 sit apart.
        /// Enum.GetValues lists those two last, and a 1–3 range test excludes them.
        /// </summary>
        public enum DocAcqRiga_Tipo : short
        {
            Articolo = 1,
            Valorizzata = 2,
            Nota = 3,
            ArtEspositore = 98,
            Espositore = 99,
        }

        /// <summary>
        /// Has the same names and numbers as DocVendRiga_TipoOmaggio, with Nessuno = 0 as the
        /// default.
        /// </summary>
        public enum DocAcqRiga_TipoOmaggio : short
        {
            Nessuno = 0,
            Omaggio = 1,
            OmaggioRivalsaIVA = 2,
        }

        /// <summary>
        /// Nessuno = 0 is the default. The first three members match ArtFornPrezzoListino_Tipo
        /// number for number.
        /// </summary>
        public enum DocAcqRiga_TipoPrezzo : short
        {
            Nessuno = 0,
            Listino = 1,
            SellIn = 2,
            Costo = 3,
            UltimoCosto = 4,
        }

        /// <summary>
        /// With no underlying type this is an int numbered by position, from OK = 0 to
        /// DocumentoDuplicato = 7.
        /// </summary>
        public enum DocAcqTestata_CheckItemResult
        {
            OK,
            TipoObbligatorio,
            NumeroObbligatorio,
            DataObbligatoria,
            DataMovErrata,
            FornitoreObbligatorio,
            PuntoVenditaObbligatorio,
            DocumentoDuplicato,
        }

        /// <summary>
        /// Only 0, 1 and 999 are named, so numbers 2–998 are unnamed.
        /// </summary>
        public enum DocAcqTestata_Stato : short
        {
            Nessuno = 0,
            Verificato_Trasmesso = 1,
            DaVerificare = 999
        }

        /// <summary>
        /// Kinds run 0–9 without gaps. Several names also appear in DocVendTestata_Tipo with
        /// different numbers: NotaCredito is 8 here and 5 there, and ResoMerce is 5 here and 6
        /// there. A cast between the two maps by number, so
        /// (DocVendTestata_Tipo)DocAcqTestata_Tipo.ResoMerce gives NotaCredito.
        /// </summary>
        public enum DocAcqTestata_Tipo : short
        {
            Nessuno = 0,
            Ordine = 1,
            DDT = 2,
            FatturaAcc = 3,
            FatturaDiff = 4,
            ResoMerce = 5,
            ScartiRotture = 6,
            CorrezioneGiacenze = 7,
            NotaCredito = 8,
            RicezioneMerce = 9,
        }

        /// <summary>
        /// Only 1 and 2 are named, so the zero default is unnamed.
        /// </summary>
        public enum DocAcqTestata_TipoVal : short
        {
            UltimoCosto = 1,
            PrezzoListino = 2,
        }

        /// <summary>
        /// The same three row kinds, at the same numbers, open DocAcqRiga_Tipo and
        /// DocVendRiga_Tipo.
        /// </summary>
        public enum DocTrasfMerciRighe_Tipo : short
        {
            Articolo = 1,
            Valorizzata = 2,
            Nota = 3,
        }

        /// <summary>
        /// Numbered by position, from OK = 0 to PVSorgDestMagEsterno = 5, and backed by a short.
        /// </summary>
        public enum DocTrasfMerciTestate_CheckItemResult : short
        {
            OK,
            DataObbligatoria,
            PuntoVenditaSorgObbligatorio,
            PuntoVenditaDestObbligatorio,
            PVSorgDestIdentici,
            PVSorgDestMagEsterno,
        }

        /// <summary>
        /// Only 1 and 999 are named, so the zero default is unnamed.
        /// </summary>
        public enum DocTrasfMerciTestate_Stato : short
        {
            Verificato = 1,
            DaVerificare = 999,
        }

        /// <summary>
        /// Runs 1–3 with no zero member.
        /// </summary>
        public enum DocTrasfMerci_TipoValorizzazione : short
        {
            UltimoPrezzoAcq = 1,
            PrezzoVendita = 2,
            PrezzoVendita2 = 3,
        }

        /// <summary>
        /// An int numbered by position, from OK = 0 to QtaMisuraValoreErrato = 4.
        /// </summary>
        public enum DocVendRiga_CheckItemResult
        {
            OK,
            UnitaMisuraObbligatoria,
            QuantitaValoreErrata,
            AliquotaIVAErrata,
            QtaMisuraValoreErrato,
        }

        /// <summary>
        /// Row kinds 0–6 are contiguous, and ScontoValSubtotale = 9998 and Subtotale = 9999 sit far
        /// above them. Both fit in a short, whose maximum is 32767, and Enum.GetValues lists them
        /// after NotaAutoClienteFatt.
        /// </summary>
        public enum DocVendRiga_Tipo : short
        {
            Nessuno = 0,
            Articolo = 1,
            Valorizzata = 2,
            Nota = 3,
            ArtCompostoRagg = 4,
            NotaPreparazione = 5,
            NotaAutoClienteFatt = 6,
            ScontoValSubtotale = 9998,
            Subtotale = 9999,
        }

        public enum DocVendRiga_TipoOmaggio : short
        {
            Nessuno = 0,
            Omaggio = 1,
            OmaggioRivalsaIVA = 2,
        }

        /// <summary>
        /// Nessuno = 0 is the default, and the three kinds run 1–3.
        /// </summary>
        public enum DocVendTestata_AspettoBeni : short
        {
            Nessuno = 0,
            Vista = 1,
            Scatole = 2,
            Cartoni = 3,
        }

        /// <summary>
        /// Numbered by position, from OK = 0 to NaturaIVANonAmmessa = 11. New results belong at the
        /// end so that existing numbers hold.
        /// </summary>
        public enum DocVendTestata_CheckInfoFatturaPAResult : short
        {
            OK,
            NazioneObbligatoria,
            TipoCommittenteObbligatorio,
            CodiceSDIObblicatorio,
            CodiceSDILunghezzaErrata,
            PartitaIVAClienteNonCorretta,
            PartitaIVAClienteNonRichiesta,
            CodiceFiscaleClienteNonCorretto,
            IndirizzoClienteIncompleto,
            DocumentoVuoto,
            DocumentoDataFutura,
            NaturaIVANonAmmessa,
        }

        /// <summary>
        /// Numbered by position: OK = 0, NumeroDocumentoGiaAssegnato = 3,
        /// ModalitaPagamentoObbligatoria = 9 and ImpostaOltreLimite = 12.
        /// </summary>
        public enum DocVendTestata_CheckItemResult : short
        {
            OK,
            TipoObbligatorio,
            NumeroDocumentoObbligatorio,
            NumeroDocumentoGiaAssegnato,
            DataObbligatoria,
            DataConsErrata,
            ClienteFattObbligatorio,
            ClienteFattDestObbligatorio,
            PuntoVenditaObbligatorio,
            ModalitaPagamentoObbligatoria,
            NominativoObbligatorio,
            ImponibileOltreLimite,
            ImpostaOltreLimite,
        }

        public enum DocVendTestata_Porto : short
        {
            Nessuno = 0,
            Franco = 1,
            Assegnato = 2,
        }

        /// <summary>
        /// States run 0–10 without gaps, and Nessuno = 0 is the default.
        /// </summary>
        public enum DocVendTestata_Stato : short
        {
            Nessuno = 0,
            Confermato = 1,
            Pronto = 2,
            Evaso = 3,
            Annullato = 4,
            Chiuso_NonRitirato = 5,
            NonConfermato = 6,
            AttesaPagamento = 7,
            Lavorazione = 8,
            Sospeso = 9,
            Rimborsato = 10,
        }

        /// <summary>
        /// Runs 0–7. Names shared with DocAcqTestata_Tipo sit at different numbers, for example
        /// NotaCredito = 5 here and 8 there.
        /// </summary>
        public enum DocVendTestata_Tipo : short
        {
            Nessuno = 0,
            Ordine = 1,
            DDT = 2,
            FatturaAcc = 3,
            FatturaDiff = 4,
            NotaCredito = 5,
            ResoMerce = 6,
            Preventivo = 7,
        }

        public enum DocVendTestata_TipoRitiroOrdine : short
        {
            Nessuno = 0,
            InStore = 1,
            Delivery = 2,
        }

        public enum DocVendTestata_TipoTrasporto : short
        {
            Nessuno = 0,
            Mittente = 1,
            Destinatario = 2,
            Vettore = 3,
        }

        /// <summary>
        /// None = 0 is the default, and the kinds run 1–7.
        /// </summary>
        public enum EDrawerTransactionDetails_Tipo : short
        {
            None = 0,
            Inseriti = 1,
            Erogati = 2,
            Trasferiti = 3,
            InventarioRecycler = 4,
            InventarioCashbox = 5,
            FondoCassaConfigurato = 6,
            FondoCassaReale = 7,
        }

        /// <summary>
        /// Operations 1–9 are contiguous, while GiacenzaCashbox through InventarioSOD form a
        /// separate 996–999 block. Sorted output puts that block last, and a 1–9 range test
        /// excludes it.
        /// </summary>
        public enum EDrawerTransaction_Tipo : short
        {
            None = 0,
            Pagamento = 1,
            Ricarica = 2,
            Prelievo = 3,
            Cambio = 4,
            Deposito = 5,
            Svuota = 6,
            SvuotaEsclusoFondoCassa = 7,
            SvuotaCashbox = 8,
            CorrezioneLivelli = 9,
            GiacenzaCashbox = 996,
            GiacenzaSOD = 997,
            FondoCassaSOD = 998,
            InventarioSOD = 999,
        }

        /// <summary>
        /// Only None = 0 and Cashmatic = 1 are named.
        /// </summary>
        public enum EDrawer_Tipo : short
        {
            None = 0,
            Cashmatic = 1,
        }

        /// <summary>
        /// With no underlying type this is an int. It runs 1–3, so 0 is unnamed.
        /// </summary>
        public enum FatturaPA_InfoPagamento_Condizioni
        {
            Rate = 1,
            Completo = 2,
            Anticipo = 3,
        }

        /// <summary>
        /// An int with 22 modes numbered 1–22 without gaps and no zero member.
        /// </summary>
        public enum FatturaPA_InfoPagamento_Modalita
        {
            Contanti = 1,
            Assegno = 2,
            AssegnoCircolare = 3,
            ContantiTesoreria = 4,
            Bonifico = 5,
            Vaglia = 6,
            BollettinoBancario = 7,
            Carta = 8,
            RID = 9,
            RID_Utenze = 10,
            RID_Veloce = 11,
            Riba = 12,
            MAV = 13,
            Quietanza = 14,
            Giroconto = 15,
            DomicializzazioneBancaria = 16,
            DomicializzazionePostale = 17,
            BollettinoPostale = 18,
            SEPADirectDebit = 19,
            SEPADirectDebitCore = 20,
            SEPADirectDebitB2B = 21,
            Trattenuta = 22,
        }

        /// <summary>
        /// Has two blocks: 0–3 and 996–999. Sorted lists put NonTrassmissibile through
        /// DaTrasmettere after Warning.
        /// </summary>
        public enum FatturaPA_StatoTrasm : short
        {
            Nessuno = 0,
            OK = 1,
            Errore = 2,
            Warning = 3,
            NonTrasmissibile = 996,
            NonTrasmessa = 997,
            Trasmesso = 998,
            DaTrasmettere = 999,
        }

        /// <summary>
        /// Uses the same numbers as DocAcqTestata_Stato's Verificato_Trasmesso and DaVerificare,
        /// but has no Nessuno member, so 0 is unnamed here.
        /// </summary>
        public enum FatturePA_Stato : short
        {
            Verificato_Trasmesso = 1,
            DaVerificare = 999,
        }

        /// <summary>
        /// An int running 0–6, with Nessuno as the default.
        /// </summary>
        public enum FatturePA_Tipo
        {
            Nessuno = 0,
            Fattura = 1,
            AccontoFattura = 2,
            AccontoParcella = 3,
            NotaCredito = 4,
            NotaDebito = 5,
            Parcella = 6,
        }

        /// <summary>
        /// Record codes are explicit and used once each, so a number maps back to a single name.
        /// They leave gaps, for example 9, 21, 33–39, 42–49, 54–58, 62–69, 71–79, 86 and 87. A new
        /// code must avoid every value already listed below, including those declared out of order.
        /// </summary>
        public enum FlussiSydadex_TipoRecord : short
        {
            Articolo = 0,
            CodiceCassa = 1,
            CodiceBilancia = 2,
            InfoECommerce = 3,
            DiBaVend = 4,
            ArtHoReCa = 5,
            ArtHoReCaArtComposto = 6,
            ImgECommerce = 7,
            ArtPrezziVendCluster = 8,
            OffertaTestata = 10,
            OffertaDettaglio = 11,
            ClusterPrezzi = 12,
            Provenienza = 13,
            Composizione = 14,
            GruppoArticoli = 15,
            RepartoCassa = 16,
            Categoria = 17,
            Classe = 18,
            SottoClasse = 19,
            Fornitore = 20,
            ArticoloFornitore = 22,
            Produttore = 23,
            LayoutEtichette = 24,
            ArtFornPrzListino = 25,
            Coupon = 26,
            CouponMsgScontrino = 27,
            CouponSogliaSpesa = 28,
            /// <summary>
            /// Its number, 29, is what is compared and stored, so renaming the member changes only
            /// the source name and the string from ToString.
            /// </summary>
            CouponValBenegicio = 29,
            CouponArt = 30,
            CouponRepCassa = 31,
            CouponCatTessFid = 32,
            HoReCaCentroPreparazione = 40,
            HoReCaReparto = 41,
            RaccoltaFidelity = 50,
            AccumulatoreFidelity = 51,
            CircuitoTessereFidelity = 52,
            CategoriaTessereFidelity = 53,
            ClienteFidelity = 59,
            TesseraFidelity = 60,
            MovTessFid = 61,
            OperazioneCentralizzazione = 70,
            LottoArticolo = 80,
            ArtDateScadenza = 85,

            Inventario = 88,
            ListaInventario = 89,
            ArtListaInventario = 90,
            /// <summary>
            /// From here the source is out of numeric order: 83 and 84 follow 90, and 81 and 82
            /// follow 94. Enum.GetValues sorts by value, so iterating it does not match the order
            /// of these lines.
            /// </summary>
            ChiusuraSerale = 83,
            RiepilogoIVACasse = 84,
            TestataScontrino = 91,
            DettaglioScontrino = 92,
            DocAcqTestata = 93,
            DocAcqRiga = 94,
            DocVendRiepilogoIVA = 81,
            DocVendInfoFatturaPA = 82,
            DocVendTestata = 95,
            DocVendRiga = 96,
            ClienteFatt = 97,
            DocTrasfMerciTestata = 98,
            DocTrasfMerciRiga = 99,
        }

        /// <summary>
        /// OK = 0 and RataGiaPresente = 1 by position, the same as
        /// ClienteFattSchemaPagRata_CheckItemResult.
        /// </summary>
        public enum FornSchemaPagRata_CheckItemResult
        {
            OK,
            RataGiaPresente,
        }

        /// <summary>
        /// OK = 0 and DescrizioneObbligatoria = 1 by position.
        /// </summary>
        public enum FornSchemaPag_CheckItemResult
        {
            OK,
            DescrizioneObbligatoria,
        }

        /// <summary>
        /// Numbered by position from OK = 0 to CodiceFiscaleGiaAssociato = 9. The order differs
        /// from ClientiFatt_CheckItemResult: PartitaIVANonCorretta is 6 here but 5 there, so the
        /// two cannot be cast into each other by name.
        /// </summary>
        public enum Fornitore_CheckItemResult : short
        {
            OK,
            CodiceObbligatorio,
            CodiceNonUnivoco,
            DescrizioneObbligatoria,
            PartitaIVAObbligatoria,
            CodiceFiscaleObbligatorio,
            PartitaIVANonCorretta,
            CodiceFiscaleNonCorretto,
            PartitaIVAGiaAssociata,
            CodiceFiscaleGiaAssociato,
        }

        /// <summary>
        /// Nessuno = 0 is the default, and the formats run 1–10. SISACentroSudDismesso = 8 and
        /// SISACentroSud = 10 are separate values.
        /// </summary>
        public enum Fornitore_TipoFileAnagArt : short
        {
            Nessuno = 0,
            Moderna = 1,
            Moderna_Rifatturazione = 2,
            SidisTelisoftRoma = 3,
            ECOR = 4,
            Gambardella = 5,
            SidisWinCosmos = 6,
            CraiTirreno = 7,
            SISACentroSudDismesso = 8,
            GruppoDiPalo = 9,
            SISACentroSud = 10,
        }

        /// <summary>
        /// Formats run 1–41 without gaps. CasaPiù contains a non-ASCII letter, which is legal in a
        /// C# identifier, and Enum.ToString and Enum.Parse use that exact spelling.
        /// </summary>
        public enum Fornitore_TipoFileDoc : short
        {
            Nessuno = 0,
            SAIS = 1,
            PAC = 2,
            Maiorana = 3,
            Gambardella = 4,
            Pilato = 5,
            SidisTelisoftRoma = 6,
            Crai = 7,
            SDA = 8,
            NewGrieco = 9,
            IngroMarket = 10,
            Prodis = 11,
            Viscio = 12,
            Moderna = 13,
            UnicoopTirreno = 14,
            SISACentroSud = 15,
            MaioranaAffiliato = 16,
            DolceCapanna = 17,
            Gottardo = 18,
            StarHolding = 19,
            Pratesi = 20,
            DiPalo = 21,
            MagoSolProf = 22,
            Caramico = 23,
            SidisWinCosmos = 24,
            Monge = 25,
            LeDelizie = 26,
            Bava = 27,
            SigmaCampania = 28,
            OveralGDO = 29,
            Petrillo = 30,
            Bellu = 31,
            CasaPiù = 32,
            Vitulano = 33,
            BirImport = 34,
            TPDocCliente = 35,
            DolceCapannaCash = 36,
            Fatigati = 37,
            Esseci = 38,
            Cesar = 39,
            GrandiMagazziniFiorini = 40,
            GrandiMagazziniFioriniAffiliati = 41,
        }

        /// <summary>
        /// Formats 0–12 are contiguous. ExcelGenerico = 9999 and ExcelGenericoNumRiga = 10000 sit
        /// apart, still inside short's range.
        /// </summary>
        public enum Fornitore_TipoFileOrdini : short
        {
            Nessuno = 0,
            Moderna = 1,
            UnicoopTirreno = 2,
            Maiorana = 3,
            Gambardella = 4,
            TotoDistribuzione = 5,
            ICLFood = 6,
            SigmaLazio = 7,
            SigmaCampania = 8,
            TPOrdini = 9,
            Cesar = 10,
            GrandiMagazziniFioroni = 11,
            SisaCentroSud = 12,
            ExcelGenerico = 9999,
            ExcelGenericoNumRiga = 10000
        }

        /// <summary>
        /// With no underlying type this is an int. Values are explicit and listed out of numeric
        /// order, for example Agenti = 14 before RepartiStatistici = 13. Each number is used once,
        /// with gaps such as 15–29 and 45, so a new entry must avoid every value below as well as
        /// above.
        /// </summary>
        public enum Gestioni
        {
            PuntiVendita = 1,
            ClassificazioniMerceologiche = 2,
            AliquoteIVA = 3,
            GruppiArt = 4,
            ClientiFatt = 5,
            Produttori = 6,
            Fornitori = 7,
            FormePagamentoCassa = 9,
            OperatoriCassa = 10,
            RepartiCassa = 11,
            BanchiBilancia = 12,
            Agenti = 14,
            RepartiStatistici = 13,

            CodArtBilancia = 30,
            PanieriArt = 35,
            LayoutEtichette = 40,
            Articoli = 41,
            ArticoliVerificare = 42,
            ArticoliNonTrattati = 43,
            UnisciArticoli = 44,
            InvioVariazioni = 46,

            ArticoliForn = 47,
            ImportArtExcel = 48,
            ArtTabacchi = 49,
            InfoArtECommerce = 50,
            HoReCa = 51,
            DateScadenzaArt = 52,

            EtichetteScaffale = 100,
            EtichetteProdotto = 101,

            GestioneLotti = 140,
            GestPrzVendListinoForn = 150,
            GiacenzeArtPuntiVendita = 151,
            GestPrezziVend = 152,

            Offerte = 95,
            Coupons = 96,

            Inventario = 60,
            /// <summary>
            /// 08 is read as decimal 8, because C# has no octal literals, so SchemiPagamentoForn
            /// fills the gap between 7 and 9.
            /// </summary>
            SchemiPagamentoForn = 08,
            OrdiniForn = 63,
            OrdiniMultiForn = 64,
            DocAcq = 65,
            ScadenzarioPagForn = 66,

            DocVend = 67,             // DOCUMENTI
            OrdiniCliente = 68,
            CheckInfoScontrini = 69,
            FatturaPA = 201,          // ESPORTAZIONI

            RettificheGiac = 61,
            TrasfMerci = 62,
            Produzione = 70,

            RaccolteFidelity = 80,
            AccumulatoriFidelity = 81,
            CircuitiFidelity = 82,
            ClientiFidelity = 83,
            PremiFidelity = 84,
            TessereFidelity = 85,

            RpAcq = 102,
            RptVend = 103,
            RptMag = 104,
            RptFid = 105,
            RptProd = 106,
            ExportInfoScan = 120,
            ExportVendArtMargine = 121,
            ExportNielsen = 122,
            ExportValorizzazioneMagazzino = 123,
            /// <summary>
            /// Three members share this line: DashboardVendite = 180 and DashboardCtrlIncassi = 181
            /// are ordinary members beside ImportExcel = 130.
            /// </summary>
            ImportExcel = 130,DashboardVendite=180,DashboardCtrlIncassi=181
        }

        /// <summary>
        /// Each day is one bit, so a set of days is the OR of its members. For example, Lunedi |
        /// Mercoledi | Venerdi = 1 + 4 + 16 = 21, and its ToString is "Lunedi, Mercoledi, Venerdi".
        /// All seven days OR to 127, which fits in a byte. (value &amp; Sabato) != 0 tests a single
        /// day, and None = 0 means no day is set.
        /// </summary>
        [System.Flags()]
        public enum GiorniSettimana : byte
        {
            None = 0,
            Lunedi = 1,
            Martedi = 2,
            Mercoledi = 4,
            Giovedi = 8,
            Venerdi = 16,
            Sabato = 32,
            Domenica = 64
        }

        /// <summary>
        /// Runs 1–3 with no zero member.
        /// </summary>
        public enum IngressoMerceDiffType : short
        {
            NoRic = 1,
            NoDoc = 2,
            QtaDiff = 3
        }

        /// <summary>
        /// Only 0, 1 and 999 are named.
        /// </summary>
        public enum Inventario_Stato : short
        {
            Nessuno = 0,
            Attualizzato = 1,
            DaVerificare = 999
        }

        /// <summary>
        /// Nessuno = 0 is the default.
        /// </summary>
        public enum Inventario_Tipo : short
        {
            Nessuno = 0,
            Rotazione = 1,
            Totale = 2,
        }
        /// <summary>
        /// Nessuna = -1 sits below Default = 0, so the default of the type is Default, not Nessuna:
        /// an unassigned field reads as Default.
        /// </summary>
        public enum Lingua : short
        {
            Nessuna = -1,
            Default = 0,
            Inglese = 1
        }

        /// <summary>
        /// An int with module numbers 1–13 and no zero member.
        /// </summary>
        public enum Moduli
        {
            Nucleo = 1,
            GestioneBilance = 2,
            Inventario = 3,
            DocumentiAcquisto = 4,
            DocumentiVendita = 5,
            TrasferimentiMerci = 6,
            RettificheMagazzino = 7,
            Fidelity = 8,
            Stampe = 9,
            ECommerce = 10,
            Produzione = 11,
            Esportazioni = 12,
            Articoli = 13,
        }

        /// <summary>
        /// Uses the same status numbers as ArtCodiceCassa_Stato (0–4, 98, 99).
        /// </summary>
        public enum OffertaDettaglio_CodStato : short
        {
            Nessuno = 0,
            Variato = 1,
            DaCancellare = 2,
            Cancellato = 3,
            Nuovo = 4,
            VarNonApplicata = 98,
            VarApplicata = 99,
        }

        /// <summary>
        /// Nessuno = 0 is the default, and the four kinds run 1–4.
        /// </summary>
        public enum OffertaDettaglio_CodTipoEntitaAnag : short
        {
            Nessuno = 0,
            CodCassa = 1,   //cod_art
            Articolo = 2,   //id_articolo	
            GruppoArticoli = 3, //id_gruppo	
            RepCassa = 4,   //id_rep_cassa	
        }

        /// <summary>
        /// Runs 1–4 with no zero member.
        /// </summary>
        public enum OffertaDettaglio_CodTipoValoreAttivazione : short
        {
            QtaArt = 1,
            ValArt = 2,
            QtaSubTotale = 3,
            ValSubTotale = 4,
        }

        /// <summary>
        /// Nessuno is -1, so the zero default is unnamed here. Kinds 1–13 are contiguous and
        /// Supplemeto = 90 sits apart, so sorted output lists it last.
        /// </summary>
        public enum OffertaDettaglio_Tipo : short
        {
            Nessuno = -1,
            TaglioPrezzo = 1,
            ScontoVal = 2,
            ScontoPerc = 3,
            MixMatch = 4,
            ErogaPuntiFid = 5,
            ScontoValSubTotale = 6,
            ScontoPercSubTotale = 7,
            ErogaPuntiFidSubTotale = 8,
            Coupon = 9,
            ScontoPercSetArticoli = 10,
            ScontoValSetArticoli = 11,
            ErogaBolliniCartacei = 12,
            ErogaBolliniCartaceiSubTotale = 13,
            Supplemeto = 90,
        }

        /// <summary>
        /// Numbered by position from OK = 0 to CategoriaTessFidNecessaria = 8.
        /// </summary>
        public enum OffertaTestata_CheckItemResult : short
        {
            OK,
            CodiceObbligatorio,
            CodiceNonUnivoco,
            DescrizioneObbligatoria,
            PeriodoOffertaNonValido,
            PuntiVenditaAttivazioneObbligatoro,
            GiorniAttivazioneObbligatorio,
            RaccoltaFidNecessaria,
            CategoriaTessFidNecessaria,
        }

        /// <summary>
        /// NonAttiva = 0 is also the default, so an unassigned state reads as NonAttiva. States 0–4
        /// are contiguous, with 98 set apart.
        /// </summary>
        public enum OffertaTestata_Stato : short
        {
            NonAttiva = 0,  //== Non Attiva
            DaAttivare = 1, //== Da Attivare
            Attiva = 2, //== Attiva
            AttivaVariata = 3,  //== Attiva/Variata
            DaDisattivare = 4,  //== DaDisattivare
            NonApplicata = 98, 	//== Non Applicata/Disattivata su HO
        }

        /// <summary>
        /// Nessuno is -1, so 0 is unnamed and a default value matches no member.
        /// </summary>
        public enum PagamentiBase_Tipo : short
        {
            Nessuno = -1,
            Contanti = 1,
            RiBa = 2,
            Assegno = 3,
            Bonifico = 4,
            RID = 5,
        }

        /// <summary>
        /// An int numbered by position from OK = 0 to FatturaPA_RegimeFiscaleObbligatorio = 9.
        /// </summary>
        public enum PuntoVendita_CheckItemResult
        {
            OK,
            CodiceObbligatorio,
            CodiceNonUnivoco,
            DescrizioneObbligatoria,
            IndirizzoEMailNonCorretto,
            FatturaPA_IndirizzoSedeNonCorretto,
            FatturaPA_IDNazioneObbligatorio,
            FatturaPA_CodiceObbligatorio,
            FatturaPA_CodiceNonCorretto,
            FatturaPA_RegimeFiscaleObbligatorio,
        }

        /// <summary>
        /// Nessuno = 0 is the default, and the models run 1–4.
        /// </summary>
        public enum PuntoVendita_CodModelloBilance : short
        {
            Nessuno = 0,
            Mettler_WinShop = 1,
            Omega = 2,
            Bizerba_WinSWGX = 3,
            Zenith = 4,
        }

        /// <summary>
        /// Models 0–7 are contiguous, while TPPosWS, TPTouch and TPVariazioni form a separate
        /// 997–999 block.
        /// </summary>
        public enum PuntoVendita_CodModelloCasse : short
        {
            None = 0,
            NetPos = 1,
            Orange = 2,
            System = 3,
            Wincor_UGalaxy = 4,
            CavalieriDelTAU = 5,
            IlConto = 6,
            SystemSQLite = 7,
            TPPosWS = 997,
            TPTouch = 998,
            TPVariazioni = 999
        }

        /// <summary>
        /// Nessuno = 0 is the default.
        /// </summary>
        public enum PuntoVendita_CodModelloEtichette : short
        {
            Nessuno = 0,
            NicolisProfimax = 1,
            NicolisProfimaxPers1 = 2,
        }

        /// <summary>
        /// Each value equals the number in its name, so "RF" + value.ToString("00") rebuilds the
        /// name: 1 gives "RF01" and 14 gives "RF14". No member has the value 3.
        /// </summary>
        public enum PuntoVendita_FatturaPA_RegimeFiscale : short
        {
            Nessuno = 0,
            RF01 = 1,   //Ordinario
            RF02 = 2,   //Contribuenti minimi (art.1,c.96-117, L. 244/2007)
            RF04 = 4,   //Agricoltura e attività connesse e pesca (artt.34 e 34-bis, D.P.R. 633/1972)
            RF05 = 5,   //Vendita sali e tabacchi (art.74, c.1, D.P.R. 633/1972)
            RF06 = 6,   //Commercio fiammiferi (art.74, c.1, D.P.R. 633/1972)
            RF07 = 7,   //Editoria (art.74, c.1, D.P.R. 633/1972)
            RF08 = 8,   //Gestione servizi telefonia pubblica (art.74, c.1, D.P.R. 633/1972)
            RF09 = 9,   //Rivendita documenti di trasporto pubblico e di sosta (art.74, c.1, D.P.R. 633/1972)
            RF10 = 10,  //Intrattenimenti, giochi e altre attività  di cui alla tariffa allegata al D.P.R. 640/72 (art.74, c.6, D.P.R. 633/1972)
            RF11 = 11,  //Agenzie viaggi e turismo (art.74-ter, D.P.R. 633/1972)
            RF12 = 12,  //Agriturismo (art.5, c.2, L. 413/1991)
            RF13 = 13,  //Vendite a domicilio (art.25-bis, c.6, D.P.R. 600/1973)
            RF14 = 14,  //Rivendita beni usati, oggetti d’arte, d’antiquariato o da collezione (art.36, D.L. 41/1995)
            RF15 = 15,  //Agenzie di vendite all’asta di oggetti d’arte, antiquariato o da collezione (art.40-bis, D.L. 41/1995)
            RF16 = 16,  //IVA per cassa P.A. (art.6, c.5, D.P.R. 633/1972)
            RF17 = 17,  //IVA per cassa soggetti con volume d’affari < 200.000 (art.32-bis, D.L. 83/2012)
            RF18 = 18,  //Altro
            RF19 = 19,  //Regime forfettario (art.1, c. 54-89, L. 190/2014)
        }

        /// <summary>
        /// Standard = 0 is the default, so an unassigned value reads as Standard. Franchising sits
        /// at 99.
        /// </summary>
        public enum PuntoVendita_VerTPVariazioni : short
        {
            Standard = 0,
            Franchising = 99,
        }

        /// <summary>
        /// Runs 1–3 with no zero member.
        /// </summary>
        public enum Scontrini_Stato : short
        {
            Valido = 1,
            Annullato = 2,
            Sospeso = 3,
        }

        /// <summary>
        /// Kinds 1–8 are contiguous, and ChiusuraSerale = 9998 and VenditaB = 9999 sit apart within
        /// short's range.
        /// </summary>
        public enum Scontrini_Tipo : short
        {
            Vendita = 1,
            AperturaCassiere = 2,
            ChiusuraCassiere = 3,
            InizioPausaCassiere = 4,
            FinePausaCassiere = 5,
            AnnulloTelematico = 6,
            Prelievo = 7,
            Versamento = 8,
            ChiusuraSerale = 9998,
            VenditaB = 9999,
        }

        /// <summary>
        /// Runs 1–4 with no zero member.
        /// </summary>
        public enum ScontrinoDettaglio_Stato : short
        {
            Valido = 1,
            Annullato = 2,
            Storno = 3,
            Sospeso = 4,
        }

        /// <summary>
        /// Kinds 1–9 are contiguous, while VendArtRaggruppamento, ScontoSubTotDaVentilare and
        /// InfoChiusuraSerale form a separate 997–999 block.
        /// </summary>
        public enum ScontrinoDettaglio_Tipo : short
        {
            Vendita = 1,
            Reso = 2,
            Offerta = 3,
            Premio_RitiroImmediato = 4,
            Premio_Prenotazione = 5,
            Premio_RitiroPrenotazione = 6,
            Tender = 7,
            Prelievo = 8,
            Versamento = 9,

            VendArtRaggruppamento = 997,
            ScontoSubTotDaVentilare = 998,
            InfoChiusuraSerale = 999,
        }

        /// <summary>
        /// Nessuno = 0 is the default.
        /// </summary>
        public enum ScontrinoDettaglio_TipoInput : short
        {
            Nessuno = 0,
            Scanner = 1,
            Tastiera = 2,
        }

        /// <summary>
        /// Nessuno = 0 is the default.
        /// </summary>
        public enum ScontrinoDettaglio_TipoPrezzo : short
        {
            Nessuno = 0,
            Automatico = 1,
            Manuale = 2,
        }

        /// <summary>
        /// Tender kinds 1–6 are contiguous, and ECommerce = 253 and Rientri = 254 sit apart.
        /// </summary>
        public enum ScontrinoDettaglio_TipoTender : short
        {
            Contanti = 1,
            Assegni = 2,
            CartaCredito = 3,
            BuoniPasto = 4,
            Bancomat = 5,
            Credito = 6,
            ECommerce = 253,
            Rientri = 254
        }

        /// <summary>
        /// Backed by a byte and running 1–5, so 0 is unnamed.
        /// </summary>
        public enum TessFidMov_ContatoreSaldo : byte
        {
            Interni = 1,
            Circolarita = 2,
            Manuali = 3,
            Prenotati = 4,
            Utilizzati = 5
        }

        /// <summary>
        /// Valido = 0 is the default, so an unassigned movement reads as Valido. Annullato is 99.
        /// </summary>
        public enum TessFidMov_Stato : short
        {
            Valido = 0,
            Annullato = 99,
        }

        /// <summary>
        /// Runs 1–3 with no zero member.
        /// </summary>
        public enum TessFidMov_Tipo : short
        {
            DaCassa = 1,
            Manuale = 2,
            Automatico = 3,
        }

        /// <summary>
        /// States 1–4 plus NonAttiva = 99. There is no zero member, so the default matches no
        /// state.
        /// </summary>
        public enum TesseraFid_Stato : short
        {
            Attiva = 1,
            ComportamentoAnomalo = 2,
            Smarrimento = 3,
            Sostituzione = 4,
            NonAttiva = 99
        }

        /// <summary>
        /// The explicit values 0–7 equal each member's position, so reordering these lines would
        /// not renumber them.
        /// </summary>
        public enum TessereFid_AssignManualPointsCheckResult : short
        {
            OK = 0,
            CodTessFidObbligatorio = 1,
            CodTessFidNonTrovato = 2,
            TesseraFidNonAttiva = 3,
            ValorePuntiErrato = 4,
            IDAccumulatoreFidErrato = 5,
            IDPVErrato = 6,
            ErrUnexpeted = 7,
        }

        /// <summary>
        /// Its 18 members are numbered 0–17 by position: OK is 0, ErrSameCardCode 12 and
        /// ErrUnexpeted 17.
        /// </summary>
        public enum TessereFid_LinkCheckResult : short
        {
            OK,
            ErrOldCardEmpty,
            ErrOldCardCodeNotFound,
            ErrOldCardDisabled,
            ErrNewCardEmpty,
            ErrNewCardCodeNotFound,
            ErrNewCardDisabled,
            ErrMotherCardCodeEmpty,
            ErrMotherCardCodeNotFound,
            ErrMotherCardDisabled,
            ErrDaughterCardCodeEmpty,
            ErrDaughterCardCodeNotFound,
            ErrSameCardCode,
            ErrDaughterLinkAnotherMotherCard,
            ErrMotherAlreadyDaughter,
            ErrDaughterLinkToAnotherMotherCard,
            ErrNotSameIDCliente,
            ErrUnexpeted
        }

        /// <summary>
        /// Numbered by position: True = 0, False = 1, Error = 2. default(ThreeValueBooleanResult)
        /// is therefore True, and the numbers differ from Convert.ToInt32 of a bool, where true is
        /// 1 and false is 0.
        /// </summary>
        public enum ThreeValueBooleanResult : int
        {
            True,
            False,
            Error
        }
    }
}
