' Names the table, view, columns and Italian display captions for the payment details of an
' invoice: terms, beneficiary, method, due date, amount, bank coordinates and early or late
' payment terms. The values are Public Const strings, so each calling assembly gets its own copy
' at compile time, and renaming a column here needs every consumer rebuilt. Several modules in
' Sydadex.Base declare TableName, ViewName and TableField_ID, so callers must qualify them with
' the module name to avoid an ambiguous reference.
Namespace Sydadex.Base
Public Module FatturaPA_InfoPagamentoConst
    Public Const TableName As String = "FatturaPA_Pagamento"
    Public Const ViewName As String = "viewFatturaPA_Pagamento"

    Public Const TableField_ID As String = "IDFatturaPAPagamento"
    ''' <summary>
    ''' Holds the same string as FatturePAConst.TableField_ID, so rows here can be matched to an
    ''' invoice header on one column name.
    ''' </summary>
    Public Const TableField_IDFatturaPA As String = "IDFatturaPA"
    Public Const TableField_CodCondizione As String = "CodCondizione"
    Public Const TableField_Beneficiario As String = "Beneficiario"
    Public Const TableField_CodModalita As String = "CodModalita"
    Public Const TableField_DataRifTermini As String = "DataRifTermini"
    Public Const TableField_GGTermini As String = "GGTermini"
    Public Const TableField_DataScadenza As String = "DataScadenza"
    Public Const TableField_Importo As String = "Importo"
    Public Const TableField_IBAN As String = "IBAN"
    Public Const TableField_ABI As String = "ABI"
    Public Const TableField_CAB As String = "CAB"
    Public Const TableField_ScontoPagAnticipato As String = "ScontoPagAnticipato"
    Public Const TableField_DataLimitePagAnticipato As String = "DataLimitePagAnticipato"
    Public Const TableField_PenalitaPagRitardato As String = "PenalitaPagRitardato"
    Public Const TableField_DataDecorrenzaPenale As String = "DataDecorrenzaPenale"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    ''' <summary>
    ''' DescrCondizione and DescrModalita are declared after TimeStampCol, apart from the other
    ''' columns. Only these description columns have captions; their codes CodCondizione and
    ''' CodModalita have none.
    ''' </summary>
    Public Const TableField_DescrCondizione As String = "DescrCondizione"
    Public Const TableField_DescrModalita As String = "DescrModalita"

    ''' <summary>
    ''' Each caption holds Italian header text and shares its suffix with the TableField_ constant
    ''' it labels, which is how the two are paired.
    ''' </summary>
    Public Const CaptionField_DescrCondizione As String = "Condizione"
    Public Const CaptionField_Beneficiario As String = "Beneficiario"
    Public Const CaptionField_DescrModalita As String = "Modalità"
    Public Const CaptionField_DataRifTermini As String = "Data Riferimento Termini"
    Public Const CaptionField_GGTermini As String = "Giorni Termini"
    Public Const CaptionField_DataScadenza As String = "Data Scadenza"
    Public Const CaptionField_Importo As String = "Importo"
    Public Const CaptionField_IBAN As String = "IBAN"
    Public Const CaptionField_ABI As String = "ABI"
    Public Const CaptionField_CAB As String = "CAB"
    Public Const CaptionField_ScontoPagAnticipato As String = "Sconto Pag. Anticipato"
    Public Const CaptionField_DataLimitePagAnticipato As String = "Data Limite Pag. Anticipato"
    Public Const CaptionField_PenalitaPagRitardato As String = "Penalità Pag. Ritardato"
    Public Const CaptionField_DataDecorrenzaPenale As String = "Data Decorrenza Penale"
    Public Const CaptionField_Codice As String = "Codice"
End Module
End Namespace
