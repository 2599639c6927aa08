' Gives the table name and column names of the ContoCorrente table, and the captions shown for
' four of its columns. ABI, CAB, Conto and TimeStampCol have no caption constant.
Namespace Sydadex.Base
Public Module ContiCorrenteConst
    Public Const TableName As String = "ContoCorrente"

    Public Const TableField_ID As String = "IDContoCorrente"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_IBAN As String = "IBAN"
    Public Const TableField_Nota As String = "Nota"
    ''' <summary>
    ''' These names are spelled Tablefield_ rather than TableField_. Visual Basic ignores case, so
    ''' either spelling resolves to the same constant.
    ''' </summary>
    Public Const Tablefield_ABI As String = "ABI"
    Public Const Tablefield_CAB As String = "CAB"
    Public Const Tablefield_Conto As String = "Conto"
    Public Const Tablefield_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_IBAN As String = "IBAN"
    Public Const CaptionField_Nota As String = "Nota"
End Module
End Namespace
