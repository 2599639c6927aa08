' TableName and ViewName hold the same view name, so code that uses either constant addresses that
' one view. Its rows carry IDInfoCtrlIncasso, IDPV, IDRegCassa and Data, as named in the takings
' check modules, plus per-rate amounts and an invoice number range.
Namespace Sydadex.Base
Public Module InfoCtrlIncassi_AliquotaIVAFattScontrinoConst

    Public Const TableName As String = "viewInfoCtrlIncasso_AliquotaIVAFattScontrino"
    Public Const ViewName As String = "viewInfoCtrlIncasso_AliquotaIVAFattScontrino"

    Public Const TableField_IDInfoCtrlIncasso As String = "IDInfoCtrlIncasso"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDRegCassa As String = "IDRegCassa"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Aliquota As String = "Aliquota"
    Public Const TableField_Imponibile As String = "Imponibile"
    Public Const TableField_Imposta As String = "ImpImpostaonibile"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_NumFattMin As String = "NumFattMin"
    Public Const TableField_NumFattMax As String = "NumFattMax"

End Module
End Namespace
