' Names the table, view, columns and captions for the instalments of a supplier payment scheme:
' days, percentage, end-of-month flag, and an added cost as a value and a percentage.
' IDSchemaPagForn links each instalment to FornSchemiPagConst.TableField_ID, and TableField_ID is
' the value FornScadenzePagConst names as IDSchemaPagFornRata. viewName in lower case still
' matches ViewName in callers, because Visual Basic ignores case.
Namespace Sydadex.Base
Public Module FornSchemaPagRateConst
    Public Const TableName As String = "Fornitore_SchemaPagamento_Rata"
    Public Const viewName As String = "viewFornitore_SchemaPagamento_Rata"

    Public Const TableField_ID As String = "IDSchemaPagFornRata"
    Public Const TableField_IDSchemaPagForn As String = "IDSchemaPagForn"
    Public Const TableField_Giorni As String = "Giorni"
    Public Const TableField_Percentuale As String = "Percentuale"
    Public Const TableField_FLFineMese As String = "FLFineMese"
    Public Const TableField_CostoAggVal As String = "CostoAggVal"
    Public Const TableField_CostoAggPerc As String = "CostoAggPerc"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_Giorni As String = "Giorni"
    Public Const CaptionField_Percentuale As String = "Percentuale"
    Public Const CaptionField_FLFineMese As String = "Fine Mese"
    Public Const CaptionField_CostoAggVal As String = "Costo Agg. Val."
    Public Const CaptionField_CostoAggPerc As String = "Costo Agg. Perc."
End Module
End Namespace
