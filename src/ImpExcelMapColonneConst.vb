' Holds the column names and captions of ImpExcelMapColonna. Its IDImpExcelTestata is the same
' string as the ID column name in ImpExcelTestateConst. Each row carries a column code, a name and
' a number, plus CodInfoAnagExcel, captioned as the anagrafica info.
Namespace Sydadex.Base
Public Module ImpExcelMapColonneConst

    Public Const TableName As String = "ImpExcelMapColonna"

    Public Const TableField_IDImpExcelTestata As String = "IDImpExcelTestata"
    Public Const TableField_CodColonna As String = "CodColonna"
    Public Const TableField_NomeColonna As String = "NomeColonna"
    Public Const TableField_NumColonna As String = "NumColonna"
    Public Const TableField_CodInfoAnagExcel As String = "CodInfoAnagExcel"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const CaptionField_CodColonna As String = "Cod. Colonna"
    Public Const CaptionField_NomeColonna As String = "Nome Colonna"
    Public Const CaptionField_CodInfoAnagExcel As String = "Info. Anagrafica"

End Module
End Namespace
