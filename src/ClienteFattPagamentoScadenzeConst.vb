' Declares table, view and column-name strings and grid captions for
' ClienteFatturazione_PagamentiScadenze. The first column block holds the row's own ID, two link
' IDs and Importo. The next blocks hold Scadenza names, document names, and payment names with
' Pagamento appended. The captions reuse short words, so several columns share the same heading.
Imports System.Runtime.CompilerServices

Namespace Sydadex.Base
Public Module ClienteFattPagamentoScadenzeConst

    ' "ClienteFatturazione_PagamentiScadenze"
    Public Const TableName As String = "ClienteFatturazione_PagamentiScadenze"

    ' "viewClienteFatturazione_PagamentiScadenze"
    Public Const ViewName As String = "viewClienteFatturazione_PagamentiScadenze"

    ' "IDPagamentoScadenzaClienteFatt"
    Public Const TableField_ID As String = "IDPagamentoScadenzaClienteFatt"
    ''' <summary>
    ''' Same text as ClienteFattPagamentiConst.TableField_ID; it is a separate constant, so each
    ''' must be changed on its own.
    ''' </summary>
    Public Const TableField_IDPagamentoClienteFatt As String = "IDPagamentoClienteFatt"
    Public Const TableField_IDScadenzaPagClienteFatt As String = "IDScadenzaPagClienteFatt"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' Importo above and ImportoScadenza here are distinct columns with distinct constants.
    ''' </summary>
    Public Const TableField_IDClienteFattScadenzaPagTestata As String = "IDClienteFattScadenzaPagTestata"
    Public Const TableField_DataScadenza As String = "DataScadenza"
    Public Const TableField_ImportoScadenza As String = "ImportoScadenza"

    ''' <summary>
    ''' IDPV and DescrPV share their text with ClienteFattDestinazioniConst.TableField_IDPV and
    ''' TableField_DescrPV.
    ''' </summary>
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_DataDoc As String = "DataDoc"
    Public Const TableField_NumeroDoc As String = "NumeroDoc"
    Public Const TableField_DescrTipoDoc As String = "DescrTipoDoc"
    Public Const TableField_TotaleDoc As String = "TotaleDoc"

    ''' <summary>
    ''' Each name in this block is a ClienteFattPagamentiConst column name with Pagamento appended,
    ''' nine in all. For example, NumeroAssegno becomes NumeroAssegnoPagamento, Data becomes
    ''' DataPagamento and Nota becomes NotaPagamento.
    ''' </summary>
    Public Const TableField_DataPagamento As String = "DataPagamento"
    Public Const TableField_DescrTipoPagamento As String = "DescrTipoPagamento"
    Public Const TableField_ImportoPagamento As String = "ImportoPagamento"
    Public Const TableField_DescrContoCorrentePagamento As String = "DescrContoCorrentePagamento"
    Public Const TableField_NumeroAssegnoPagamento As String = "NumeroAssegnoPagamento"
    Public Const TableField_CROBonificoPagamento As String = "CROBonificoPagamento"
    Public Const TableField_DataValutaPagamento As String = "DataValutaPagamento"
    Public Const TableField_InfoAggiuntivePagamento As String = "InfoAggiuntivePagamento"
    Public Const TableField_NotaPagamento As String = "NotaPagamento"


    ''' <summary>
    ''' Data is the caption of CaptionField_DataScadenza, CaptionField_Data and
    ''' CaptionField_DataPagamento. Importo is the caption of CaptionField_ImportoScadenza,
    ''' CaptionField_TotaleDoc and CaptionField_ImportoPagamento. Two such columns shown together
    ''' get identical headings, and only CaptionField_Importo reads Importo Pagato.
    ''' </summary>
    Public Const CaptionField_DataScadenza As String = "Data"
    Public Const CaptionField_ImportoScadenza As String = "Importo"
    Public Const CaptionField_Importo As String = "Importo Pagato"

    Public Const CaptionField_DescrPV As String = "Descr. PV"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_NumeroDoc As String = "Numero"
    ''' <summary>
    ''' Tipo also serves CaptionField_DescrTipoPagamento, so the document type and the payment type
    ''' share one heading.
    ''' </summary>
    Public Const CaptionField_DescrTipoDoc As String = "Tipo"
    Public Const CaptionField_TotaleDoc As String = "Importo"

    ''' <summary>
    ''' Each Pagamento caption has the same text as the ClienteFattPagamentiConst caption for the
    ''' unsuffixed name, e.g. Conto Corrente, CRO Bonifico and Info Aggiuntive.
    ''' </summary>
    Public Const CaptionField_DescrContoCorrentePagamento As String = "Conto Corrente"
    Public Const CaptionField_DescrTipoPagamento As String = "Tipo"
    Public Const CaptionField_DataPagamento As String = "Data"
    Public Const CaptionField_NumeroAssegnoPagamento As String = "Numero Assegno"
    Public Const CaptionField_CROBonificoPagamento As String = "CRO Bonifico"
    Public Const CaptionField_DataValutaPagamento As String = "Data Valuta"
    Public Const CaptionField_ImportoPagamento As String = "Importo"
    Public Const CaptionField_InfoAggiuntivePagamento As String = "Info Aggiuntive"
    Public Const CaptionField_NotaPagamento As String = "Nota"

End Module
End Namespace
