' Names the OperatoreProduzione table, its view, its columns and caption texts as string
' constants.
Namespace Sydadex.Base
Public Module OperatoriProdConst

    Public Const TableName = "OperatoreProduzione"
    Public Const ViewName = "viewOperatoreProduzione"

    Public Const TableField_ID = "IDOperatoreProd"
    Public Const TableField_IDPV = "IDPV"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_CostoOrario = "CostoOrario"
    ''' <summary>
    ''' The constant is spelled FLattivo, but its value is "FLAttivo"; text comparisons of column
    ''' names that are case-sensitive must use the value's capitalization.
    ''' </summary>
    Public Const TableField_FLattivo = "FLAttivo"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi vista

    Public Const TableField_CodPV = "CodPV"
    Public Const TableField_DescrPV = "DescrPV"

    ''' <summary>
    ''' Both reuse the column strings, so they follow any rename.
    ''' </summary>
    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione
    Public Const CaptionField_CostoOrario = "Costo Orario"
    Public Const CaptionField_FLattivo = "Attivo"

    ' campi vista

    Public Const CaptionField_CodPV = "Cod.PV"
    Public Const CaptionField_DescrPV = "Descr.PV"


End Module
End Namespace
