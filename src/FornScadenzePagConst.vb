' Names the table, view, columns and captions for the supplier payment schedule. Its rows link a
' payment-scheme instalment (IDSchemaPagFornRata) and a document (IDDoc) to a date, an amount and
' a note. After TimeStampCol come document, point-of-sale, payment-type and supplier fields, then
' a block with paid and outstanding amounts, a paid flag and a payments list. viewName is written
' in lower case, but Visual Basic names are case-insensitive, so callers can still write
' FornScadenzePagConst.ViewName.
Namespace Sydadex.Base
Public Module FornScadenzePagConst
    Public Const TableName As String = "Fornitore_ScadenzarioPagamenti"
    Public Const viewName As String = "viewFornitore_ScadenzarioPagamenti"

    ''' <summary>
    ''' TableField_ID is reused as IDScadenzaPagForn in FornPagamentoScadenzeConst, which ties
    ''' payments to these rows.
    ''' </summary>
    Public Const TableField_ID As String = "IDScadenzaPagForn"
    ''' <summary>
    ''' Same string as FornSchemaPagRateConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDSchemaPagFornRata As String = "IDSchemaPagFornRata"
    Public Const TableField_IDDoc As String = "IDDoc"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_NumeroDoc As String = "NumeroDoc"
    Public Const TableField_DataDoc As String = "DataDoc"
    Public Const TableField_CodTipoDoc As String = "CodTipoDoc"
    Public Const TableField_DescrTipoDoc As String = "DescrTipoDoc"
    Public Const TableField_TotaleDoc As String = "TotaleDoc"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_CodTipoPagamento As String = "CodTipoPagamento"
    Public Const TableField_DescrTipoPagamento As String = "DescrTipoPagamento"
    Public Const TableField_CodFornitore As String = "CodFornitore"
    Public Const TableField_DescrFornitore As String = "DescrFornitore"

    ''' <summary>
    ''' ImportoPagato, ImportoPagare and FLPagata share names and captions with
    ''' FornScadenzePagTestateConst, and IDFornScadenzaPagTestata is that module's TableField_ID.
    ''' </summary>
    Public Const TableField_ImportoPagato As String = "ImportoPagato"
    Public Const TableField_IDFornScadenzaPagTestata As String = "IDFornScadenzaPagTestata"
    Public Const TableField_FLPagata As String = "FLPagata"
    Public Const TableField_ImportoPagare As String = "ImportoPagare"
    Public Const TableField_ElencoPagamenti As String = "ElencoPagamenti"

    Public Const CaptionField_DescrFornitore As String = "Fornitore"
    Public Const CaptionField_Tipo As String = "Tipo"
    Public Const CaptionField_DescrTipoPagamento As String = "Tipo Pagamento"
    Public Const CaptionField_Data As String = "Data"
    ''' <summary>
    ''' Importo is captioned "Importo Rata", the same text as
    ''' FornScadenzePagTestateConst.CaptionField_Importo.
    ''' </summary>
    Public Const CaptionField_Importo As String = "Importo Rata"
    Public Const CaptionField_CodPV As String = "Cod. PV"
    Public Const CaptionField_DescrPV As String = "Descr. PV"
    Public Const CaptionField_NumeroDoc As String = "Numero Doc."
    Public Const CaptionField_Numero As String = "Numero"
    Public Const CaptionField_DataDoc As String = "Data Doc."
    Public Const CaptionField_DescrTipoDoc As String = "Tipo Doc."
    Public Const CaptionField_TotaleDoc As String = "Totale Doc."
    Public Const CaptionField_Totale As String = "Totale"
    Public Const CaptionField_ImportoPagato As String = "Importo Pagato"
    Public Const CaptionField_ImportoPagare As String = "Importo Pagare"
    Public Const CaptionField_FLPagata As String = "Pagata"
    Public Const CaptionField_ElencoPagamenti As String = "Pagamenti"
End Module
End Namespace
