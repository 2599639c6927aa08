' Names the InfoCtrlIncasso table, its view, their columns and the captions. A row belongs to a
' point of sale, a register and a date. It holds the takings, opening cash balance, bank deposits,
' cash outflows, a verified flag, a change log and a note. The view adds codes and descriptions
' for the IDs, a SaldoCassa, a cashless circuit total and the lowest and highest invoice numbers.
Namespace Sydadex.Base
Public Module InfoCtrlIncassiConst

    Public Const TableName As String = "InfoCtrlIncasso"
    Public Const ViewName As String = "viewInfoCtrlIncasso"

    Public Const TableField_ID As String = "IDInfoCtrlIncasso"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDRegCassa As String = "IDRegCassa"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Corrispettivo As String = "Corrispettivo"
    Public Const TableField_SaldoCassaIniziale As String = "SaldoCassaIniziale"
    Public Const TableField_VersamentiBanca As String = "VersamentiBanca"
    Public Const TableField_UsciteCassa As String = "UsciteCassa"
    Public Const TableField_FLInfoVerificate As String = "FLInfoVerificate"
    ''' <summary>
    ''' LogModifiche is a column of its own, separate from Nota, and has no caption constant.
    ''' </summary>
    Public Const TableField_LogModifiche As String = "LogModifiche"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' CAMPI AGGIUNTIVI DALLA VIEW
    Public Const TableField_CodPV As String = "CodPV"
    ''' <summary>
    ''' The view fields start at CodPV and run through NumFattMax.
    ''' </summary>
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_CodRegCassa As String = "CodRegCassa"
    Public Const TableField_DescrRegCassa As String = "DescrRegCassa"
    Public Const TableField_SaldoCassa As String = "SaldoCassa"
    Public Const TableField_TotaleCricuitiCashless As String = "TotaleCricuitiCashless"
    ''' <summary>
    ''' NumFattMin and NumFattMax use the same strings as in
    ''' InfoCtrlIncassi_AliquotaIVAFattScontrinoConst.
    ''' </summary>
    Public Const TableField_NumFattMin As String = "NumFattMin"
    Public Const TableField_NumFattMax As String = "NumFattMax"

    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_CodRegCassa As String = "Cassa"

    Public Const CaptionField_Corrispettivo As String = "Corrispettivo"
    Public Const CaptionField_SaldoCassaIniziale As String = "Saldo Cassa Iniziale"
    Public Const CaptionField_VersamentiBanca As String = "Versamenti Banca"
    Public Const CaptionField_UsciteCassa As String = "Uscite Cassa"
    Public Const CaptionField_FLInfoVerificate As String = "Ver."
    ''' <summary>
    ''' SaldoCassa is a view field, while SaldoCassaIniziale is a table field. Their captions differ
    ''' only by Iniziale.
    ''' </summary>
    Public Const CaptionField_SaldoCassa As String = "Saldo Cassa"

End Module
End Namespace
