' Names the OffertaPromo_BeneficiVal table, its view and three columns; TableField_IDOffertaPromo
' shares its string with OffertaPromosConst.TableField_ID.
Namespace Sydadex.Base
Public Module OffertaPromoBeneficiValConst

    Public Const TableName = "OffertaPromo_BeneficiVal"
    Public Const ViewName = "viewOffertaPromo_BeneficiVal"

    Public Const TableField_IDOffertaPromo = "IDOffertaPromo"
    Public Const TableField_Ordine = "Ordine"
    Public Const TableField_Valore = "Valore"

End Module
End Namespace
