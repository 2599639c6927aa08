' Gives the table, view and column name strings for Articolo_DistintaBase as constants, with no
' caption constants alongside.
Namespace Sydadex.Base
Public Module ArtDistinteBaseConst

    Public Const TableName As String = "Articolo_DistintaBase"
    Public Const ViewName As String = "viewArticolo_DistintaBase"

    Public Const TableField_ID As String = "IDArtDistintaBase"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Quantita As String = "Quantita"
    Public Const TableField_Tempo As String = "Tempo"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' These are listed apart from the block that runs from TableField_ID to
    ''' TableField_TimeStampCol. CodArt and DescrArt are different strings from Codice and
    ''' Descrizione, so each one names its own column.
    ''' </summary>
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_SiglaUM As String = "SiglaUM"
    Public Const TableField_DescrEstesa As String = "DescrEstesa"

End Module
End Namespace
