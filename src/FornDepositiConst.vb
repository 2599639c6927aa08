' Names the table, columns and Italian captions for a supplier's depots, with no ViewName declared
' here. IDFornitore holds the same string as FornitoriConst.TableField_ID, tying each depot to a
' supplier.
Namespace Sydadex.Base
Public Module FornDepositiConst
    Public Const TableName As String = "Fornitore_Depositi"

    Public Const TableField_ID As String = "IDDepositoForn"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_IDReparti As String = "IDReparti"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Nota As String = "Nota"
End Module
End Namespace
