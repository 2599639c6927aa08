' Names the table, view, columns and captions for supplier payment schemes: code, description,
' payment type, default, built-in and credit-note flags, and a note.
Namespace Sydadex.Base
Public Module FornSchemiPagConst
    Public Const TableName As String = "Fornitore_SchemaPagamento"
    Public Const viewName As String = "viewFornitore_SchemaPagamento"

    ''' <summary>
    ''' The same IDSchemaPagForn string is used by FornSchemaPagRateConst, FornitoriConst and
    ''' FatturePAConst to refer to a scheme.
    ''' </summary>
    Public Const TableField_ID As String = "IDSchemaPagForn"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_CodTipoPagamento As String = "CodTipoPagamento"
    Public Const TableField_FLDefault As String = "FLDefault"
    Public Const TableField_FLBuildin As String = "FLBuildin"
    Public Const TableField_FLNoteCredito As String = "FLNoteCredito"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' The payment type is captioned through DescrTipoPagamento. CodTipoPagamento and the FLBuildin
    ''' and FLNoteCredito flags have no caption.
    ''' </summary>
    Public Const TableField_DescrTipoPagamento As String = "DescrTipoPagamento"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_FLDefault As String = "Predefinito"
    Public Const CaptionField_Nota As String = "Nota"
    Public Const CaptionField_DescrTipoPagamento As String = "Tipo"
End Module
End Namespace
