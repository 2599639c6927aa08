' Names the OffertaDettaglio table, its view, its columns and caption texts as string constants.
' Table columns cover type and state codes, a CodTipoEntitaAnag/IDEntitaAnag pair, a date range, a
' price, four ValAtt/ValRicompensa pairs, threshold values and flags; the view adds further IDs,
' codes and description columns. Public Const values are compiled into the assemblies that use
' them, so changing a string here means rebuilding those assemblies.
Namespace Sydadex.Base
Public Module OfferteDettaglioConst

    Public Const TableName = "OffertaDettaglio"
    Public Const ViewName = "viewOffertaDettaglio"

    Public Const TableField_ID = "IDOffertaDettaglio"
    ''' <summary>
    ''' Same string as OfferteTestataConst.TableField_ID and
    ''' OffertaPromosConst.TableField_IDOffertaTestata.
    ''' </summary>
    Public Const TableField_IDOffertaTestata = "IDOffertaTestata"
    Public Const TableField_CodTipo = "CodTipo"
    Public Const TableField_CodStato = "CodStato"
    Public Const TableField_CodTipoEntitaAnag = "CodTipoEntitaAnag"
    Public Const TableField_IDEntitaAnag = "IDEntitaAnag"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_DataInizio = "DataInizio"
    Public Const TableField_DataFine = "DataFine"
    Public Const TableField_PrezzoVend = "PrezzoVend"
    Public Const TableField_CodTipoValAtt = "CodTipoValAtt"
    ''' <summary>
    ''' ValAtt and ValRicompensa are the unnumbered first pair; pairs 2 to 4 follow as
    ''' ValAtt2/ValRicompensa2 through ValAtt4/ValRicompensa4, and only the first pair has caption
    ''' constants.
    ''' </summary>
    Public Const TableField_ValAtt = "ValAtt"
    Public Const TableField_ValAttStep = "ValAttStep"
    Public Const TableField_ValRicompensa = "ValRicompensa"
    Public Const TableField_SogliaSubtotale = "SogliaSubtotale"
    Public Const TableField_SogliaAtt = "SogliaAtt"
    Public Const TableField_CodOffertaCassa = "CodOffertaCassa"
    Public Const TableField_CodiceMIX = "CodiceMIX"
    Public Const TableField_ValAtt2 = "ValAtt2"
    Public Const TableField_ValRicompensa2 = "ValRicompensa2"
    Public Const TableField_ValAtt3 = "ValAtt3"
    Public Const TableField_ValRicompensa3 = "ValRicompensa3"
    Public Const TableField_ValAtt4 = "ValAtt4"
    Public Const TableField_ValRicompensa4 = "ValRicompensa4"
    Public Const TableField_FLCalcolaValOffSuNetto = "FLCalcolaValOffSuNetto"
    Public Const TableField_FLEscludiArtConSconto = "FLEscludiArtConSconto"
    Public Const TableField_FLEscludiRepCassaConSconto = "FLEscludiRepCassaConSconto"
    Public Const TableField_FLEscludiArtNonScontabili = "FLEscludiArtNonScontabili"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi di vista
    Public Const TableField_IDArtCodCassa = "IDArtCodCassa"
    ''' <summary>
    ''' IDArt and IDRepartoCassa hold the same strings as the columns of those names in
    ''' PanieriArtArtConst and OrdiniClienteEvasioneArtConst.
    ''' </summary>
    Public Const TableField_IDArt = "IDArt"
    Public Const TableField_IDGruppoArt = "IDGruppoArt"
    Public Const TableField_IDRepartoCassa = "IDRepartoCassa"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_CodArtForn = "CodArtForn"
    Public Const TableField_CodiceCassa = "CodiceCassa"
    Public Const TableField_DescrTipo = "DescrTipo"
    Public Const TableField_DescrStato = "DescrStato"
    Public Const TableField_DescrEntitaAnag = "DescrEntitaAnag"
    Public Const TableField_DescrTipoValAtt = "DescrTipoValAtt"

    ''' <summary>
    ''' Captions cover only a subset of columns; CodStato, CodTipo and CodTipoValAtt are labelled
    ''' through their description columns, and the flag columns have no caption.
    ''' </summary>
    Public Const CaptionField_DataInizio = "Inizio"
    Public Const CaptionField_DataFine = "Fine"
    Public Const CaptionField_PrezzoVend = "Prezzo Vend. Off."
    Public Const CaptionField_ValAtt = "Valore Attivazione"
    Public Const CaptionField_ValAttStep = "Valore Ripetizione"
    Public Const CaptionField_ValRicompensa = "Valore Ricompensa"

    ' campi di vista
    Public Const CaptionField_Codice = "Codice"
    Public Const CaptionField_CodArtForn = "Codice Art. Forn."
    Public Const CaptionField_CodiceCassa = "Codice Cassa"
    ''' <summary>
    ''' Descrizione is a table column, yet its caption sits in this block, as a literal equal to the
    ''' column string.
    ''' </summary>
    Public Const CaptionField_Descrizione = "Descrizione"
    Public Const CaptionField_DescrTipo = "Tipo"
    ''' <summary>
    ''' Caption for TableField_CodiceMIX.
    ''' </summary>
    Public Const CaptionField_CodiceMix = "Mix"
    Public Const CaptionField_DescrStato = "Stato"
    Public Const CaptionField_DescrEntitaAnag = "Entità Anagrafica"
    Public Const CaptionField_DescrTipoVallAtt = "Tipo Attivazione"
    ''' <summary>
    ''' These two captions pair with TableField_SogliaSubtotale and TableField_SogliaAtt
    ''' respectively, though the second constant's name spells out Attivazione.
    ''' </summary>
    Public Const CaptionField_SogliaSubtotale = "Soglia Subtotale"
    Public Const CaptionField_SogliaAttivazione = "Soglia Attivazione"

End Module
End Namespace
