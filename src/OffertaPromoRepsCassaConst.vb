' Names the OffertaPromo_RepartiCassa table, its view and its columns as string constants, with no
' captions.
Namespace Sydadex.Base
Public Module OffertaPromoRepsCassaConst

    Public Const TableName = "OffertaPromo_RepartiCassa"
    Public Const ViewName = "viewOffertaPromo_RepartiCassa"

    ''' <summary>
    ''' Same string as OffertaPromosConst.TableField_ID; no TableField_ID of its own is declared for
    ''' this table.
    ''' </summary>
    Public Const TableField_IDOffertaPromo = "IDOffertaPromo"
    Public Const TableField_IDRepartoCassa = "IDRepartoCassa"
    Public Const TableField_CodTipo = "CodTipo"
    Public Const TableField_Ordine = "Ordine"
    Public Const TableField_FLObbligatorio = "FLObbligatorio"
    Public Const TableField_SogliaQta = "SogliaQta"
    Public Const TableField_SogliaVal = "SogliaVal"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi vista
    Public Const TableField_CodRepCassa = "CodRepCassa"
    Public Const TableField_DescrRepCassa = "DescrRepCassa"

End Module
End Namespace
