' Names the TesseraFidelity_Movimenti table, its view and their columns as string constants. The
' view-only columns further down use the same TableField_ prefix as the base-table columns. The
' name alone therefore does not show whether a column exists in the table or only in
' viewTesseraFidelity_Movimenti.
Imports Microsoft.VisualBasic

Namespace Sydadex.Base
    Public Module TessFidMovsConst

        Public Const TableName As String = "TesseraFidelity_Movimenti"
        Public Const ViewName As String = "viewTesseraFidelity_Movimenti"

        Public Const TableField_ID As String = "IDTessFidMov"
        ''' <summary>
        ''' IDTessFid has the same text as TessereFidConst.TableField_ID, so one column name appears
        ''' in both modules.
        ''' </summary>
        Public Const TableField_IDTessFid As String = "IDTessFid"
        Public Const TableField_IDAccumulatoreFid As String = "IDAccumulatoreFid"
        Public Const TableField_CodTipo As String = "CodTipo"
        Public Const TableField_CodStato As String = "CodStato"
        Public Const TableField_CodContatoreSaldo As String = "CodContatoreSaldo"
        ''' <summary>
        ''' This table has two separate PV columns, IDPVExec and IDPVDest, rather than the single
        ''' IDPV used in the other modules. Picking the wrong one still compiles and targets the
        ''' other column.
        ''' </summary>
        Public Const TableField_IDPVExec As String = "IDPVExec"
        Public Const TableField_IDPVDest As String = "IDPVDest"
        Public Const TableField_Data As String = "Data"
        ''' <summary>
        ''' IDScontrino lives in the base table. NumScontrino, NumTransazione and DataScontrino
        ''' appear only in the view group below.
        ''' </summary>
        Public Const TableField_IDScontrino As String = "IDScontrino"
        Public Const TableField_NumRigaScontrino As String = "NumRigaScontrino"
        Public Const TableField_IDArtPremio As String = "IDArtPremio"
        Public Const TableField_IDTessFidMovRitiro As String = "IDTessFidMovRitiro"
        Public Const TableField_Valore As String = "Valore"
        Public Const TableField_CodArtPremio As String = "CodArtPremio"
        Public Const TableField_Nota As String = "Nota"
        Public Const TableField_FLEsportato As String = "FLEsportato"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"

        'View da viewTesseraFidelity_Movimenti
        Public Const TableField_CodPVExec As String = "CodPVExec"
        ''' <summary>
        ''' CodPVExec and CodPVDest pair with IDPVExec and IDPVDest. CodPVExec has a matching
        ''' description column, DescrPVExec; CodPVDest has none.
        ''' </summary>
        Public Const TableField_CodPVDest As String = "CodPVDest"
        Public Const TableField_CodTessFid As String = "CodTessFid"
        Public Const TableField_CodAccumulatoreFid As String = "CodAccumulatoreFid"
        Public Const TableField_DescrPVExec As String = "DescrPVExec"
        Public Const TableField_CodRegCassa As String = "CodRegCassa"
        Public Const TableField_NumScontrino As String = "NumScontrino"
        Public Const TableField_NumTransazione As String = "NumTransazione"
        Public Const TableField_DataScontrino As String = "DataScontrino"
        Public Const TableField_IDRaccoltaFid As String = "IDRaccoltaFid"

    End Module
End Namespace
