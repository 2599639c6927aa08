' Names the table, view, columns and captions for the settings of one supplier at one point of
' sale: delivery days, surcharge, discount and transport cost defaults for purchase documents, and
' how orders are sent, by mail address or FTP. The table's columns pair IDFornitore with IDPV, the
' same names used in FornitoriConst and FatturePAConst. The constants after TimeStampCol, such as
' supplier and point-of-sale codes, order file settings and OrdiniMF_PercCorrettiva, are kept
' apart from the columns above, and most captions refer to them.
Namespace Sydadex.Base
Public Module FornPuntiVenditaConst
    Public Const TableName As String = "Fornitore_PuntoVendita"
    Public Const ViewName As String = "viewFornitore_PuntoVendita"

    Public Const TableField_ID As String = "IDPVForn"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_GiorniConsegna As String = "GiorniConsegna"
    ''' <summary>
    ''' Each purchase-document adjustment, covering added cost, discount and transport costs, comes
    ''' as a Perc and a Val column.
    ''' </summary>
    Public Const TableField_DocAcqCostoAggPerc As String = "DocAcqCostoAggPerc"
    Public Const TableField_DocAcqCostoAggVal As String = "DocAcqCostoAggVal"
    Public Const TableField_DocAcqScontoPerc As String = "DocAcqScontoPerc"
    Public Const TableField_DocAcqScontoVal As String = "DocAcqScontoVal"
    Public Const TableField_DocAcqSpeseTrasportoPerc As String = "DocAcqSpeseTrasportoPerc"
    Public Const TableField_DocAcqSpeseTrasportoVal As String = "DocAcqSpeseTrasportoVal"
    ''' <summary>
    ''' The Ordini_ columns describe order delivery. The caption for DescrTipoTrasmOrdine calls it
    ''' the order transmission mode, and it sits beside the code column CodTipoTrasmOrdine.
    ''' </summary>
    Public Const TableField_Ordini_IndirizzoMail As String = "Ordini_IndirizzoMail"
    Public Const TableField_FLOrdinePezzi As String = "FLOrdinePezzi"
    Public Const TableField_CodTipoTrasmOrdine As String = "CodTipoTrasmOrdine"
    Public Const TableField_Ordini_FTPCheckUploadSize As String = "Ordini_FTPCheckUploadSize"
    Public Const TableField_Ordini_FTPNumRetry As String = "Ordini_FTPNumRetry"
    Public Const TableField_Ordini_FTPOverwrite As String = "Ordini_FTPOverwrite"
    Public Const TableField_Ordini_FTPPassive As String = "Ordini_FTPPassive"
    Public Const TableField_Ordini_FTPServerAddress As String = "Ordini_FTPServerAddress"
    Public Const TableField_Ordini_FTPServerRoot As String = "Ordini_FTPServerRoot"
    Public Const TableField_Ordini_FTPUserName As String = "Ordini_FTPUserName"
    Public Const TableField_Ordini_FTPUserPwd As String = "Ordini_FTPUserPwd"
    Public Const TableField_Ordini_FTPTimeOut As String = "Ordini_FTPTimeOut"
    Public Const TableField_CodArea As String = "CodArea"
    Public Const TableField_CodNegozio As String = "CodNegozio"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_DescrForn As String = "DescrForn"
    Public Const TableField_CodPrioritaForn As String = "CodPrioritaForn"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_OrdiniMF_PercCorrettiva As String = "OrdiniMF_PercCorrettiva"
    Public Const TableField_DescrTipoTrasmOrdine As String = "DescrTipoTrasmOrdine"
    ''' <summary>
    ''' CodTipoFileOrdini, PathFileOrdini and FileOrdini repeat column names from FornitoriConst, so
    ''' a query reading both tables must qualify them by table.
    ''' </summary>
    Public Const TableField_CodTipoFileOrdini As String = "CodTipoFileOrdini"
    Public Const TableField_PathFileOrdini As String = "PathFileOrdini"
    Public Const TableField_FileOrdini As String = "FileOrdini"

    Public Const CaptionField_CodForn As String = "Codice Fornitore"
    Public Const CaptionField_DescrForn As String = "Descrizione Fornitore"
    Public Const CaptionField_CodPrioritaForn As String = "Priorità Fornitore"
    Public Const CaptionField_CodPV As String = "Codice Punto Vendita"
    Public Const CaptionField_DescrPV As String = "Descrizione Punto Vendita"
    Public Const CaptionField_DescrTipoTrasmOrdine As String = "Modalità Trasm. Ordine"
    Public Const CaptionField_CodNegozio As String = "Codice Negozio"
    Public Const CaptionField_OrdiniMF_PercCorrettiva As String = "% Correzione Listini"
End Module
End Namespace
