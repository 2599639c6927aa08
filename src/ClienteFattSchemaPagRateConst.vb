' Declares the table, view and column names with captions for
' ClienteFatturazione_SchemaPagamento_Rata. The view constant is spelled viewName. Visual Basic
' identifiers ignore case, so ClienteFattSchemaPagRateConst.ViewName refers to it too.
Namespace Sydadex.Base
Public Module ClienteFattSchemaPagRateConst

    ' "ClienteFatturazione_SchemaPagamento_Rata"
    Public Const TableName As String = "ClienteFatturazione_SchemaPagamento_Rata"
    ' "viewClienteFatturazione_SchemaPagamento_Rata"
    Public Const viewName As String = "viewClienteFatturazione_SchemaPagamento_Rata"

    ' "IDSchemaPagClienteFattRata"
    Public Const TableField_ID As String = "IDSchemaPagClienteFattRata"
    ''' <summary>
    ''' Same text as ClienteFattSchemiPagConst.TableField_ID, kept as a separate constant.
    ''' </summary>
    Public Const TableField_IDSchemaPagClienteFatt As String = "IDSchemaPagClienteFatt"
    Public Const TableField_Giorni As String = "Giorni"
    Public Const TableField_Percentuale As String = "Percentuale"
    Public Const TableField_FLFineMese As String = "FLFineMese"
    Public Const TableField_CostoAggVal As String = "CostoAggVal"
    Public Const TableField_CostoAggPerc As String = "CostoAggPerc"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' Every column except the ID, IDSchemaPagClienteFatt and TimeStampCol has a caption, and
    ''' FLFineMese is shown as Fine Mese.
    ''' </summary>
    Public Const CaptionField_Giorni As String = "Giorni"
    Public Const CaptionField_Percentuale As String = "Percentuale"
    Public Const CaptionField_FLFineMese As String = "Fine Mese"
    Public Const CaptionField_CostoAggVal As String = "Costo Agg. Val."
    Public Const CaptionField_CostoAggPerc As String = "Costo Agg. Perc."

End Module
End Namespace
