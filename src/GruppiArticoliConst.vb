' Holds the GruppoArticoli table name, its column names and the captions for code and description.
' The captions equal the column names here but are kept as separate constants.
Namespace Sydadex.Base
Public Module GruppiArticoliConst

    Public Const TableName As String = "GruppoArticoli"

    Public Const TableField_ID As String = "IDGruppoArt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"

End Module
End Namespace
