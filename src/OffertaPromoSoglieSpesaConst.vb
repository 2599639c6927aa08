' Names the OffertaPromo_SoglieSpesa table, its view and five columns, with no TimeStampCol or
' caption constants; IDOffertaPromo matches OffertaPromosConst.TableField_ID.
Namespace Sydadex.Base
Public Module OffertaPromoSoglieSpesaConst

    Public Const TableName = "OffertaPromo_SoglieSpesa"
    Public Const ViewName = "viewOffertaPromo_SoglieSpesa"

    Public Const TableField_IDOffertaPromo = "IDOffertaPromo"
    Public Const TableField_Ordine = "Ordine"
    Public Const TableField_FLObbligatorio = "FLObbligatorio"
    Public Const TableField_Valore = "Valore"
    Public Const TableField_NumPezzi = "NumPezzi"

End Module
End Namespace
