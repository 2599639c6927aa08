' Holds the table name, view name, column names and caption texts for the MagazzinoProduzione data
' as string constants, so callers use these names instead of repeating the literals.
Namespace Sydadex.Base
Public Module MagazziniProdConst

    Public Const TableName = "MagazzinoProduzione"
    Public Const ViewName = "viewMagazzinoProduzione"

    Public Const TableField_ID = "IDMagProd"
    Public Const TableField_IDPV = "IDPV"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi vista
    Public Const TableField_CodPV = "CodPV"
    Public Const TableField_DescrPV = "DescrPV"

    ''' <summary>
    ''' Each caption is the column string itself, so renaming TableField_Codice or
    ''' TableField_Descrizione also changes the label text.
    ''' </summary>
    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione

    ' campi vista
    Public Const CaptionField_CodPV = "Cod. PV"
    Public Const CaptionField_DescrPV = "Descr. PV"

End Module
End Namespace
