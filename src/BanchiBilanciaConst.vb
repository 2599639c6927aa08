' Declares the table and column names for BancoBilancia plus captions for three of its columns;
' there is no ViewName.
Namespace Sydadex.Base
Public Module BanchiBilanciaConst

    ' "BancoBilancia"
    Public Const TableName As String = "BancoBilancia"

    ' "IDBancoBilancia"
    Public Const TableField_ID As String = "IDBancoBilancia"
    Public Const TableField_Numero As String = "Numero"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_PrefissoEANSingleTicket As String = "PrefissoEANSingleTicket"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' The caption suffixes Numero, Descrizione and PrefissoEANSingleTicket match column constants
    ''' above. Nota and TimeStampCol have no caption.
    ''' </summary>
    Public Const CaptionField_Numero As String = "Num."
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_PrefissoEANSingleTicket As String = "Prefisso EAN Single Ticket"

End Module
End Namespace
