' Names the table, view, columns and captions for headers of the supplier payment schedule:
' supplier, date, amount, paid and outstanding amounts, and a paid flag. TableField_ID is the
' IDFornScadenzaPagTestata column named in FornScadenzePagConst and FornPagamentoScadenzeConst.
' Every caption matches, word for word, the one for the same field in FornScadenzePagConst.
Namespace Sydadex.Base
Public Module FornScadenzePagTestateConst
    Public Const TableName As String = "Fornitore_ScadenzarioPagamenti_Testata"
    Public Const ViewName As String = "viewFornitore_ScadenzarioPagamenti_Testata"

    Public Const TableField_ID As String = "IDFornScadenzaPagTestata"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_CodFornitore As String = "CodFornitore"
    Public Const TableField_DescrFornitore As String = "DescrFornitore"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_ImportoPagato As String = "ImportoPagato"
    Public Const TableField_ImportoPagare As String = "ImportoPagare"
    Public Const TableField_FLPagata As String = "FLPagata"

    Public Const CaptionField_DescrFornitore As String = "Fornitore"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_Importo As String = "Importo Rata"
    Public Const CaptionField_ImportoPagato As String = "Importo Pagato"
    Public Const CaptionField_ImportoPagare As String = "Importo Pagare"
    Public Const CaptionField_FLPagata As String = "Pagata"
End Module
End Namespace
