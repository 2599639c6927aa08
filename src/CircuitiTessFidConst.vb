' Declares the table and column names for CircuitoTessereFidelity, with captions for Codice and
' Descrizione only. There is no ViewName, and Nota has no caption.
Namespace Sydadex.Base
Public Module CircuitiTessFidConst

    ' "CircuitoTessereFidelity"
    Public Const TableName As String = "CircuitoTessereFidelity"

    ' "IDCircuitoTessFid"
    Public Const TableField_ID As String = "IDCircuitoTessFid"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"

End Module
End Namespace
