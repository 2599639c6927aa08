' Collects the table, view, column and caption strings for
' ClienteFatturazione_ScadenzarioPagamenti. Its rows point to a ClienteFatturazione row through
' IDClienteFatt, which is the same string as ClientiFattConst.TableField_ID. Its second group of
' names includes IDClienteFattScadenzaPagTestata, which equals the ID column of
' ClientiFattScadenzePagTestateConst. Captions follow in two groups, and the second group covers
' mostly names from the second column group.
Namespace Sydadex.Base
Public Module ClientiFattScadenzePagConst

	'--------------------------
    Public Const TableName As String = "ClienteFatturazione_ScadenzarioPagamenti"
	Public Const ViewName As String = "viewClienteFatturazione_ScadenzarioPagamenti"

	'--------------------------
    Public Const TableField_ID As String = "IDScadenzaPagClienteFatt"
	Public Const TableField_IDClienteFatt As String = "IDClienteFatt"
	Public Const TableField_IDPV As String = "IDPV"
	Public Const TableField_IDSchemaPagClienteFattRata As String = "IDSchemaPagClienteFattRata"
	Public Const TableField_IDDoc As String = "IDDoc"
	Public Const TableField_FLDocRifat As String = "FLDocRifat"
    Public Const TableField_Data As String = "Data"
	Public Const TableField_Importo As String = "Importo"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

	'-----------------
	Public Const TableField_IDClienteFattScadenzaPagTestata As String = "IDClienteFattScadenzaPagTestata"
	Public Const TableField_DescrTipoPagamento As String = "DescrTipoPagamento"
	Public Const TableField_CodPV As String = "CodPV"
	Public Const TableField_DescrPV As String = "DescrPV"
	Public Const TableField_CodTipoDoc As String = "CodTipoDoc"
	Public Const TableField_NumeroDoc As String = "NumeroDoc"
	Public Const TableField_DataDoc As String = "DataDoc"
	Public Const TableField_DescrTipoDoc As String = "DescrTipoDoc"
	Public Const TableField_TotaleDoc As String = "TotaleDoc"
	Public Const TableField_NominativoClienteFatt As String = "NominativoClienteFatt"
	Public Const TableField_CodClienteFatt As String = "CodClienteFatt"
	Public Const TableField_ImportoPagato As String = "ImportoPagato"
	Public Const TableField_ImportoPagare As String = "ImportoPagare"
	Public Const TableField_FLPagata As String = "FLPagata"
	Public Const TableField_ElencoPagamenti As String = "ElencoPagamenti"

	'-----------------
    Public Const CaptionField_DescrTipoPagamento As String = "Tipo Pagamento"
	Public Const CaptionField_Data As String = "Data"
	''' <summary>
	''' Two amount captions exist here: CaptionField_ImportoRata is "Importo Rata", the same text as
	''' the header module's CaptionField_Importo, while CaptionField_Importo here is plain
	''' "Importo".
	''' </summary>
	Public Const CaptionField_ImportoRata As String = "Importo Rata"
    Public Const CaptionField_Importo As String = "Importo"
    Public Const CaptionField_Nota As String = "Nota"

	'------------------------------
	Public Const CaptionField_NominativoClienteFatt As String = "Cliente"
	Public Const CaptionField_CodPV As String = "Cod. PV"
	Public Const CaptionField_DescrPV As String = "Descr. PV"
	Public Const CaptionField_NumeroDoc As String = "Numero Doc."
	''' <summary>
	''' Short captions such as CaptionField_Numero, CaptionField_Tipo and CaptionField_Totale sit
	''' beside the longer "Doc." forms, so a column can carry either text.
	''' </summary>
	Public Const CaptionField_Numero As String = "Numero"
	Public Const CaptionField_DataDoc As String = "Data Doc."
	Public Const CaptionField_DescrTipoDoc As String = "Tipo Doc."
	Public Const CaptionField_Tipo As String = "Tipo"
	Public Const CaptionField_TotaleDoc As String = "Totale Doc."
	Public Const CaptionField_Totale As String = "Totale"
    Public Const CaptionField_ImportoPagato As String = "Importo Pagato"
	Public Const CaptionField_ImportoPagare As String = "Importo Pagare"
	Public Const CaptionField_FLPagata As String = "Pagata"
	Public Const CaptionField_ElencoPagamenti As String = "Pagamenti"

End Module
End Namespace
