' Names the table, view, columns and Italian captions for payments made to suppliers: type, date,
' bank account, cheque number, CROBonifico, value date, extra info and note. Captions label the
' description columns, such as DescrTipo and DescrContoCorrente, rather than the codes and IDs
' they sit beside.
Namespace Sydadex.Base
Public Module FornPagamentiConst
    Public Const TableName As String = "Fornitore_Pagamenti"
    Public Const ViewName As String = "viewFornitore_Pagamenti"

    ''' <summary>
    ''' TableField_ID is reused as TableField_IDPagamentoForn in FornPagamentoScadenzeConst, which
    ''' links a payment to due-date rows.
    ''' </summary>
    Public Const TableField_ID As String = "IDPagamentoForn"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_IDContoCorrente As String = "IDContoCorrente"
    Public Const TableField_NumeroAssegno As String = "NumeroAssegno"
    Public Const TableField_CROBonifico As String = "CROBonifico"
    Public Const TableField_DataValuta As String = "DataValuta"
    Public Const TableField_InfoAggiuntive As String = "InfoAggiuntive"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' These constants follow TimeStampCol, apart from the other columns. Importo and
    ''' IDsScadenzePagamento appear only in this block; Importo has a caption, while
    ''' IDsScadenzePagamento has none.
    ''' </summary>
    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_DescrForn As String = "DescrForn"
    Public Const TableField_DescrContoCorrente As String = "DescrContoCorrente"
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_IDsScadenzePagamento As String = "IDsScadenzePagamento"

    Public Const CaptionField_CodForn As String = "Cod. Fornitore"
    Public Const CaptionField_DescrForn As String = "Descr. Fornitore"
    Public Const CaptionField_DescrContoCorrente As String = "Conto Corrente"
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_NumeroAssegno As String = "Numero Assegno"
    Public Const CaptionField_CROBonifico As String = "CRO Bonifico"
    Public Const CaptionField_DataValuta As String = "Data Valuta"
    Public Const CaptionField_Importo As String = "Importo"
    Public Const CaptionField_InfoAggiuntive As String = "Info Aggiuntive"
    Public Const CaptionField_Nota As String = "Nota"
End Module
End Namespace
