' Names the table, view, columns and captions for the link between supplier payments and due-date
' rows. The table's columns pair IDPagamentoForn with IDScadenzaPagForn and an Importo. Further
' constants come in three blocks after TimeStampCol: due-date fields, document and point-of-sale
' fields, and payment fields ending in Pagamento. Several captions repeat the same text, such as
' "Tipo", "Data" and "Importo", so a grid showing more than one of them needs another cue to tell
' the columns apart.
Namespace Sydadex.Base
Public Module FornPagamentoScadenzeConst
    Public Const TableName As String = "Fornitore_PagamentiScadenze"
    Public Const ViewName As String = "viewFornitore_PagamentiScadenze"

    Public Const TableField_ID As String = "IDPagamentoScadenzaForn"
    ''' <summary>
    ''' Same strings as FornPagamentiConst.TableField_ID and FornScadenzePagConst.TableField_ID, so
    ''' each pairing row can be joined to both sides by column name.
    ''' </summary>
    Public Const TableField_IDPagamentoForn As String = "IDPagamentoForn"
    Public Const TableField_IDScadenzaPagForn As String = "IDScadenzaPagForn"
    ''' <summary>
    ''' Importo carries the caption "Importo Pagato" below, while ImportoScadenza uses plain
    ''' "Importo"; keep the two apart when binding grid columns.
    ''' </summary>
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' IDFornScadenzaPagTestata holds the same string as FornScadenzePagTestateConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDFornScadenzaPagTestata As String = "IDFornScadenzaPagTestata"
    Public Const TableField_IDClienteFattScadenzaPagTestata As String = "IDClienteFattScadenzaPagTestata"
    Public Const TableField_DataScadenza As String = "DataScadenza"
    Public Const TableField_ImportoScadenza As String = "ImportoScadenza"

    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_DataDoc As String = "DataDoc"
    Public Const TableField_NumeroDoc As String = "NumeroDoc"
    Public Const TableField_DescrTipoDoc As String = "DescrTipoDoc"
    Public Const TableField_TotaleDoc As String = "TotaleDoc"
    Public Const TableField_DataPagamento As String = "DataPagamento"
    Public Const TableField_DescrTipoPagamento As String = "DescrTipoPagamento"
    ''' <summary>
    ''' Payment-side fields carry a Pagamento suffix, so they don't clash with the due-date fields
    ''' DataScadenza and ImportoScadenza or with the document fields ending in Doc.
    ''' </summary>
    Public Const TableField_ImportoPagamento As String = "ImportoPagamento"
    Public Const TableField_DescrContoCorrentePagamento As String = "DescrContoCorrentePagamento"
    Public Const TableField_NumeroAssegnoPagamento As String = "NumeroAssegnoPagamento"
    Public Const TableField_CROBonificoPagamento As String = "CROBonificoPagamento"
    Public Const TableField_DataValutaPagamento As String = "DataValutaPagamento"
    Public Const TableField_InfoAggiuntivePagamento As String = "InfoAggiuntivePagamento"
    Public Const TableField_NotaPagamento As String = "NotaPagamento"

    Public Const CaptionField_DataScadenza As String = "Data"
    Public Const CaptionField_ImportoScadenza As String = "Importo"
    Public Const CaptionField_Importo As String = "Importo Pagato"

    Public Const CaptionField_DescrPV As String = "Descr. PV"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_Numero As String = "Numero"
    Public Const CaptionField_DescrContoCorrentePagamento As String = "Conto Corrente"
    Public Const CaptionField_DescrTipoPagamento As String = "Tipo"
    Public Const CaptionField_DescrTipoDoc As String = "Tipo"
    Public Const CaptionField_ImportoDoc As String = "Importo"
    Public Const CaptionField_DataPagamento As String = "Data"
    Public Const CaptionField_NumeroAssegnoPagamento As String = "Numero Assegno"
    Public Const CaptionField_CROBonificoPagamento As String = "CRO Bonifico"
    Public Const CaptionField_DataValutaPagamento As String = "Data Valuta"
    Public Const CaptionField_ImportoPagamento As String = "Importo"
    Public Const CaptionField_InfoAggiuntivePagamento As String = "Info Aggiuntive"
    Public Const CaptionField_NotaPagamento As String = "Nota"
End Module
End Namespace
