' Names the OffertaTestata table, its view, its columns and caption texts as string constants. Its
' ID column string is the link column name in OffertaPromosConst and OfferteDettaglioConst. The
' view adds code and description columns whose names pair with CodStato, IDClusterPrezzi,
' IDRaccoltaFid, IDCategoriaTessFid, IDTipoOfferta and IDPromo.
Namespace Sydadex.Base
Public Module OfferteTestataConst

    Public Const TableName = "OffertaTestata"
    Public Const ViewName = "viewOffertaTestata"

    Public Const TableField_ID = "IDOffertaTestata"
    Public Const TableField_IDClusterPrezzi = "IDClusterPrezzi"
    Public Const TableField_IDPVAttivazione = "IDPVAttivazione"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_CodStato = "CodStato"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_IDCategoriaTessFid = "IDCategoriaTessFid"
    Public Const TableField_IDRaccoltaFid = "IDRaccoltaFid"
    Public Const TableField_DataInizio = "DataInizio"
    Public Const TableField_DataFine = "DataFine"
    Public Const TableField_CodGGAttivazione = "CodGGAttivazione"
    Public Const TableField_IDTipoOfferta = "IDTipoOfferta"
    Public Const TableField_IDPromo = "IDPromo"
    Public Const TableField_DataStampaAnticipataEtichette = "DataStampaAnticipataEtichette"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi di vista
    Public Const TableField_DescrStato = "DescrStato"
    Public Const TableField_DescrClusterPrezzi = "DescrClusterPrezzi"
    Public Const TableField_DescrRaccoltaFid = "DescrRaccoltaFid"
    Public Const TableField_DescrCategoriaTessFid = "DescrCategoriaTessFid"
    Public Const TableField_CodRaccoltaFid = "CodRaccoltaFid"
    Public Const TableField_CodCategoriaTessFid = "CodCategoriaTessFid"
    Public Const TableField_CodTipoOfferta = "CodTipoOfferta"
    Public Const TableField_CodPromozione = "CodPromozione"

    ''' <summary>
    ''' These two captions are the column strings themselves; the rest are literal texts.
    ''' </summary>
    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione

    ''' <summary>
    ''' No caption is declared for CodGGAttivazione, DataStampaAnticipataEtichette or the ID
    ''' columns, nor for the view code columns from CodRaccoltaFid down.
    ''' </summary>
    Public Const CaptionField_DescrStato = "Stato"
    Public Const CaptionField_DescrClusterPrezzi = "Cluster"
    Public Const CaptionField_DescrRaccoltaFid = "Raccolta Fid."
    Public Const CaptionField_DescrCategoriaTessFid = "Categoria Tessere"
    Public Const CaptionField_DataInizio = "Inizio"
    Public Const CaptionField_DataFine = "Fine"
    Public Const CaptionField_Nota = "Nota"

End Module
End Namespace
