' Gives the names used for coupon fidelity templates. TableName and ViewName hold the same string,
' so reads and writes through either constant address the same object.
Namespace Sydadex.Base
Public Module CouponFidTemplatesConst
    Public Const TableName As String = "CouponFidelityTemplate"
    Public Const ViewName As String = "CouponFidelityTemplate"

    Public Const TableField_ID As String = "IDCouponFidTemplate"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"

    ''' <summary>
    ''' GGOffset, GGValidita and GGSettimana, together with OraInizio and OraFine, have no caption
    ''' constants. The module also declares no TimeStampCol, unlike its sibling modules.
    ''' </summary>
    Public Const TableField_GGOffset As String = "GGOffset"
    Public Const TableField_GGValidita As String = "GGValidita"
    Public Const TableField_GGSettimana As String = "GGSettimana"

    Public Const TableField_OraInizio As String = "OraInizio"
    Public Const TableField_OraFine As String = "OraFine"

    Public Const TableField_IDRaccoltaFid As String = "IDRaccoltaFid"
    Public Const TableField_IDOffertaPromo As String = "IDOffertaPromo"
    Public Const TableField_Nota As String = "Nota"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Nota As String = "Nota"

End Module
End Namespace
