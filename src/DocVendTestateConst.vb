' Holds the names of one database table, its view and their columns as string constants, so query
' and binding code can refer to them by symbol rather than by literal. TableName and ViewName give
' the two object names. The TableField_ constants give column names, and the CaptionField_
' constants give display texts for part of those columns. Nothing here runs or keeps state.
' Because every member is a Public Const, its value is copied into each compiled caller, so a
' changed value reaches another assembly only after that assembly is rebuilt.
Namespace Sydadex.Base
''' <summary>
''' Other modules in Sydadex.Base declare members with the same names, such as TableName, ViewName,
''' TableField_ID and TableField_CodTipo. An unqualified reference to one of them is then ambiguous
''' in Visual Basic, so qualify it with the module name, as in DocVendTestateConst.TableName.
''' </summary>
Public Module DocVendTestateConst
    Public Const TableName As String = "DocVendTestata"
    ''' <summary>
    ''' The view name is the table name with view in front, so DocVendTestata becomes
    ''' viewDocVendTestata. The EDrawer modules follow the same pattern.
    ''' </summary>
    Public Const ViewName As String = "viewDocVendTestata"

    ''' <summary>
    ''' The key column is the table name with ID in front: DocVendTestata gives IDDocVendTestata.
    ''' Every other TableField_ constant here has a value equal to its own name without the
    ''' TableField_ prefix. The values are plain strings, so nothing checks them against the
    ''' database at compile time.
    ''' </summary>
    Public Const TableField_ID As String = "IDDocVendTestata"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDClienteFatt As String = "IDClienteFatt"
    ''' <summary>
    ''' FatturaPA_ and Cliente_FatturaPA_ are separate prefixes. The first group starts here and the
    ''' second comes after the other Cliente_ columns, so a search for one prefix does not find the
    ''' other group.
    ''' </summary>
    Public Const TableField_FatturaPA_CodStatoTrasm As String = "FatturaPA_CodStatoTrasm"
    Public Const TableField_FatturaPA_NoteTrasm As String = "FatturaPA_NoteTrasm"
    Public Const TableField_FatturaPA_ProgressivoInvio As String = "FatturaPA_ProgressivoInvio"
    Public Const TableField_FatturaPA_ProgressivoPortale As String = "FatturaPA_ProgressivoPortale"
    Public Const TableField_FatturaPA_IdentificativoSDI As String = "FatturaPA_IdentificativoSDI"
    Public Const TableField_FatturaPA_Causale As String = "FatturaPA_Causale"
    ''' <summary>
    ''' The Cliente_ and ClienteDest_ groups share many suffixes, such as Nominativo, Indirizzo,
    ''' Citta, Provincia, CAP, IDNazione, IndirizzoEMail and Telefono. A constant copied from one
    ''' group needs both its name and its string value changed to the other prefix. Cliente_Cognome
    ''' exists only in the Cliente_ group.
    ''' </summary>
    Public Const TableField_Cliente_Nominativo As String = "Cliente_Nominativo"
    Public Const TableField_Cliente_Cognome As String = "Cliente_Cognome"
    Public Const TableField_Cliente_PartitaIVA As String = "Cliente_PartitaIVA"
    Public Const TableField_Cliente_CodiceFiscale As String = "Cliente_CodiceFiscale"
    Public Const TableField_Cliente_Indirizzo As String = "Cliente_Indirizzo"
    Public Const TableField_Cliente_Citta As String = "Cliente_Citta"
    Public Const TableField_Cliente_Provincia As String = "Cliente_Provincia"
    Public Const TableField_Cliente_CAP As String = "Cliente_CAP"
    Public Const TableField_Cliente_IDNazione As String = "Cliente_IDNazione"
    Public Const TableField_Cliente_IndirizzoEMail As String = "Cliente_IndirizzoEMail"
    Public Const TableField_Cliente_Telefono As String = "Cliente_Telefono"
    Public Const TableField_Cliente_NotaAllergie As String = "Cliente_NotaAllergie"
    Public Const TableField_Cliente_Nota As String = "Cliente_Nota"
    Public Const TableField_Cliente_FatturaPA_CodTipo As String = "Cliente_FatturaPA_CodTipo"
    Public Const TableField_Cliente_FatturaPA_IDNazione As String = "Cliente_FatturaPA_IDNazione"
    Public Const TableField_Cliente_FatturaPA_Codice As String = "Cliente_FatturaPA_Codice"
    Public Const TableField_Cliente_FatturaPA_CodEsigibilitaIVA As String = "Cliente_FatturaPA_CodEsigibilitaIVA"
    Public Const TableField_Cliente_FatturaPA_IndirizzoPEC As String = "Cliente_FatturaPA_IndirizzoPEC"
    Public Const TableField_ClienteDest_Descrizione As String = "ClienteDest_Descrizione"
    Public Const TableField_ClienteDest_Nominativo As String = "ClienteDest_Nominativo"
    Public Const TableField_ClienteDest_Indirizzo As String = "ClienteDest_Indirizzo"
    Public Const TableField_ClienteDest_Citta As String = "ClienteDest_Citta"
    Public Const TableField_ClienteDest_Provincia As String = "ClienteDest_Provincia"
    Public Const TableField_ClienteDest_CAP As String = "ClienteDest_CAP"
    Public Const TableField_ClienteDest_IDNazione As String = "ClienteDest_IDNazione"
    Public Const TableField_ClienteDest_IndirizzoEMail As String = "ClienteDest_IndirizzoEMail"
    Public Const TableField_ClienteDest_Telefono As String = "ClienteDest_Telefono"
    Public Const TableField_IDVettore As String = "IDVettore"
    Public Const TableField_IDClienteFattDest As String = "IDClienteFattDest"
    Public Const TableField_IDSchemaPagClienteFatt As String = "IDSchemaPagClienteFatt"
    Public Const TableField_IDPVRitiro As String = "IDPVRitiro"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_CodAspettoBeni As String = "CodAspettoBeni"
    Public Const TableField_CodTipoPorto As String = "CodTipoPorto"
    Public Const TableField_CodTipoTrasporto As String = "CodTipoTrasporto"
    Public Const TableField_DataTrasporto As String = "DataTrasporto"
    Public Const TableField_CausaleTrasporto As String = "CausaleTrasporto"
    Public Const TableField_Numero As String = "Numero"
    Public Const TableField_Suffisso As String = "Suffisso"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_DataConsegna As String = "DataConsegna"
    Public Const TableField_CodStato As String = "CodStato"
    ''' <summary>
    ''' SubTotCostoAgg, SubTotSconto and SpeseTrasporto each come as a Val and a Perc column. These
    ''' are two separate names, so each one of a pair needs its own constant.
    ''' </summary>
    Public Const TableField_SubTotCostoAggVal As String = "SubTotCostoAggVal"
    Public Const TableField_SubTotCostoAggPerc As String = "SubTotCostoAggPerc"
    Public Const TableField_SubTotScontoVal As String = "SubTotScontoVal"
    Public Const TableField_SubTotScontoPerc As String = "SubTotScontoPerc"
    Public Const TableField_ValCostiScontiSubTot As String = "ValCostiScontiSubTot"
    Public Const TableField_SpeseTrasportoVal As String = "SpeseTrasportoVal"
    Public Const TableField_SpeseTrasportoPerc As String = "SpeseTrasportoPerc"
    ''' <summary>
    ''' SpeseTrasportoIVA, SpeseTrasportoCodIVA and SpeseTrasportoCodNaturaIVA are three distinct
    ''' column names that share the SpeseTrasporto prefix.
    ''' </summary>
    Public Const TableField_SpeseTrasportoIVA As String = "SpeseTrasportoIVA"
    Public Const TableField_SpeseTrasportoCodIVA As String = "SpeseTrasportoCodIVA"
    Public Const TableField_SpeseTrasportoCodNaturaIVA As String = "SpeseTrasportoCodNaturaIVA"
    Public Const TableField_Imponibile As String = "Imponibile"
    Public Const TableField_Imposta As String = "Imposta"
    Public Const TableField_Acconto As String = "Acconto"
    Public Const TableField_Peso As String = "Peso"
    Public Const TableField_NumColli As String = "NumColli"
    ''' <summary>
    ''' Names starting with FL are not kept in one block. They also appear further down, as
    ''' FLRichiestaFattura, FLIsDocEComm and the Cliente_FL columns, so search by the FL part to
    ''' find them all.
    ''' </summary>
    Public Const TableField_FLIsDocRif As String = "FLIsDocRif"
    Public Const TableField_FLEsportato As String = "FLEsportato"
    Public Const TableField_FLExpClienteFatt As String = "FLExpClienteFatt"
    Public Const TableField_FLEsportaInfoFatturaPA As String = "FLEsportaInfoFatturaPA"
    Public Const TableField_CodPagato As String = "CodPagato"
    ''' <summary>
    ''' Most columns for this group start with EComm, but FLIsDocEComm ends with it instead.
    ''' </summary>
    Public Const TableField_ECommEsportato As String = "ECommEsportato"
    Public Const TableField_ECommIDOrdine As String = "ECommIDOrdine"
    Public Const TableField_ECommIDCarrello As String = "ECommIDCarrello"
    Public Const TableField_ECommTrackingCode As String = "ECommTrackingCode"
    Public Const TableField_IDPrioritaOrdini As String = "IDPrioritaOrdini"
    Public Const TableField_CodTipoRitiroOrdine As String = "CodTipoRitiroOrdine"
    Public Const TableField_FLRichiestaFattura As String = "FLRichiestaFattura"
    Public Const TableField_WSID As String = "WSID"
    Public Const TableField_Nota As String = "Nota"
    ''' <summary>
    ''' TimeStampCol carries the same string in the EDrawer modules as here.
    ''' </summary>
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_Totale As String = "Totale"
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_DescrStato As String = "DescrStato"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_CodClienteFatt As String = "CodClienteFatt"
    Public Const TableField_DescrClienteFatt As String = "DescrClienteFatt"
    Public Const TableField_Cliente_FLPrezziNettoIVA As String = "Cliente_FLPrezziNettoIVA"
    Public Const TableField_Cliente_InfoExport As String = "Cliente_InfoExport"
    Public Const TableField_Cliente_FLSoloOrdini As String = "Cliente_FLSoloOrdini"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_CodVettore As String = "CodVettore"
    Public Const TableField_CodClienteFattModPag As String = "CodClienteFattModPag"
    Public Const TableField_IDDocVendTestataImport As String = "IDDocVendTestataImport"
    ''' <summary>
    ''' IDsDocRif and FLIsDocRif are different names that differ by more than their prefix. Take
    ''' care not to swap them when copying a constant.
    ''' </summary>
    Public Const TableField_IDsDocRif As String = "IDsDocRif"
    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_DescrForn As String = "DescrForn"
    ''' <summary>
    ''' Both the Cliente_ and the Cliente_FatturaPA_ groups have an IDNazione and a SiglaNazione
    ''' column. Each pair is declared in two places in the list.
    ''' </summary>
    Public Const TableField_Cliente_FatturaPA_SiglaNazione As String = "Cliente_FatturaPA_SiglaNazione"
    Public Const TableField_Cliente_SiglaNazione As String = "Cliente_SiglaNazione"
    Public Const TableField_FatturaPA_DescrStatoTrasm As String = "FatturaPA_DescrStatoTrasm"
    Public Const TableField_CodPVRitiro As String = "CodPVRitiro"
    Public Const TableField_DescrPVRitiro As String = "DescrPVRitiro"
    Public Const TableField_FLIsDocEComm As String = "FLIsDocEComm"
    Public Const TableField_DescrPrioritaOrdini As String = "DescrPrioritaOrdini"
    Public Const TableField_DescrTipoRitiroOrdine As String = "DescrTipoRitiroOrdine"
    Public Const TableField_DescrRitiroOrdine As String = "DescrRitiroOrdine"
    ''' <summary>
    ''' DataConsegna_Data, DataConsegna_DataCorta and DataConsegna_Ora share a prefix with
    ''' TableField_DataConsegna, but each is a separate column name.
    ''' </summary>
    Public Const TableField_DataConsegna_Data As String = "DataConsegna_Data"
    Public Const TableField_DataConsegna_DataCorta As String = "DataConsegna_DataCorta"
    Public Const TableField_DataConsegna_Ora As String = "DataConsegna_Ora"
    Public Const TableField_Cliente_NominativoCompleto As String = "Cliente_NominativoCompleto"
    Public Const TableField_Cliente_IndirizzoCompleto As String = "Cliente_IndirizzoCompleto"
    Public Const TableField_IDAgente As String = "IDAgente"
    Public Const TableField_CodAgente As String = "CodAgente"
    Public Const TableField_DescrDocVendImport As String = "DescrDocVendImport"
    Public Const TableField_PartitaIVAPV As String = "PartitaIVAPV"
    Public Const TableField_CodiceFiscalePV As String = "CodiceFiscalePV"

    ''' <summary>
    ''' There are 29 caption constants against 116 column constants. In most of them the suffix
    ''' matches the TableField_ constant it goes with. CaptionField_ClientePartitaIVA and
    ''' CaptionField_ClienteCodiceFiscale drop the underscore found in TableField_Cliente_PartitaIVA
    ''' and TableField_Cliente_CodiceFiscale. Code that derives one name from the other by swapping
    ''' prefixes will miss these two.
    ''' </summary>
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_CodPV As String = "Codice Punto Vendita"
    Public Const CaptionField_DescrPV As String = "Descrizione Punto Vendita"
    Public Const CaptionField_Cliente_Nominativo As String = "Nominativo"
    Public Const CaptionField_Cliente_Cognome As String = "Cognome"
    Public Const CaptionField_Cliente_Indirizzo As String = "Indirizzo"
    ''' <summary>
    ''' Some caption values contain accented letters, such as Città here and Priorità below. The
    ''' source file must be saved in an encoding that keeps them, or the string values change
    ''' without any compile error.
    ''' </summary>
    Public Const CaptionField_Cliente_Citta As String = "Città"
    Public Const CaptionField_ClientePartitaIVA As String = "Partita I.V.A."
    Public Const CaptionField_ClienteCodiceFiscale As String = "Codice Fiscale "
    Public Const CaptionField_Numero As String = "Numero"
    Public Const CaptionField_Suffisso As String = "Suffisso"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_DataConsegna As String = "Data Consegna"
    Public Const CaptionField_DescrStato As String = "Stato"
    Public Const CaptionField_SubTotScontoVal As String = "Sconto Val."
    Public Const CaptionField_Imponibile As String = "Imponibile"
    Public Const CaptionField_Imposta As String = "Imposta"
    Public Const CaptionField_Acconto As String = "Acconto"
    Public Const CaptionField_Totale As String = "Totale"
    Public Const CaptionField_Nota As String = "Nota"
    Public Const CaptionField_CodForn As String = "Cod. Forn."
    Public Const CaptionField_DescrForn As String = "Descr. Forn."
    Public Const CaptionField_ClienteDest_Descrizione As String = "Destinazione"
    Public Const CaptionField_DescrPrioritaOrdini As String = "Priorità"
    Public Const CaptionField_DescrTipoRitiroOrdine As String = "Tipo Ritiro"
    Public Const CaptionField_DescrDocVendImport As String = "Doc. Rif. Info"
    Public Const CaptionField_CodPVRitiro As String = "Cod. P.V. Ritiro"
    Public Const CaptionField_DescrPVRitiro As String = "Descr. P.V. Ritiro"
    Public Const CaptionField_ECommIDOrdine As String = "E-Commerce Num. Ordine"
End Module
End Namespace
