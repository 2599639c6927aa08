' Holds the table, view and column name strings for Articolo_TipiCodiceAlt as constants.
Namespace Sydadex.Base
Public Module ArtTipiCodiceAltConst

    Public Const TableName As String = "Articolo_TipiCodiceAlt"
    Public Const ViewName As String = "viewArticolo_TipiCodiceAlt"

    Public Const TableField_ID As String = "IDArtTipoCodAlt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' NumArt is listed apart from the block that ends at TableField_TimeStampCol.
    ''' </summary>
    Public Const TableField_NumArt As String = "NumArt"

End Module
End Namespace
