' Names the SyncAnag table and its columns as string constants. These are Const values, so any
' caller compiles in the literal text. If a column is renamed, the schema and every project that
' uses the constant must both be rebuilt.
Imports Microsoft.VisualBasic

Namespace Sydadex.Base
    Public Module SyncAnagConst

        Public Const TableName As String = "SyncAnag"

        Public Const TableField_ID As String = "IDSyncAnagItem"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_CodTipo As String = "CodTipo"
        Public Const TableField_CodStato As String = "CodStato"
        Public Const TableField_Data As String = "Data"
        Public Const TableField_IDPV As String = "IDPV"
        Public Const TableField_CodPV As String = "CodPV"
        Public Const TableField_Info As String = "Info"
        Public Const TableField_AcquisizioneData As String = "AcquisizioneData"
        Public Const TableField_AcquisizioneLog As String = "AcquisizioneLog"

    End Module
End Namespace
