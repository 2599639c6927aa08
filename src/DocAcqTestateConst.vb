' Names of the purchase document header table, its view and their columns, as compile-time string
' constants. TableField_ID has the same text that DocAcqRigheConst declares as IDDocAcqTestata, so
' renaming it here alone would leave the line module out of step.
Imports System.Data.SqlClient


Namespace Sydadex.Base

	Public Module DocAcqTestateConst
		Public Const TableName As String = "DocAcqTestata"
		Public Const ViewName As String = "viewDocAcqTestata"

		Public Const TableField_ID As String = "IDDocAcqTestata"
		Public Const TableField_IDPV As String = "IDPV"									' --- Punto Vendita di carico materiale
		Public Const TableField_IDFornitore As String = "IDFornitore"							' --- Fornitore con il quale ho comprato la merce (può essere anche quello CeDi)
		Public Const TableField_IDFornitoreCeDi As String = "IDFornitoreCeDi"					' --- Eventuale Fornitore CeDi che mi ha inviato la merce. Vine valorizzato in seguito ad importazione bolle al fornitore CeDi stesso
		Public Const TableField_CodStato As String = "CodStato"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_Numero As String = "Numero"
		Public Const TableField_Data As String = "Data"
		Public Const TableField_DataMov As String = "DataMov"
		''' <summary>
		''' Header-level adjustments use Val and Perc pairs for the subtotal surcharge, the subtotal
		''' discount and transport. Transport also has its own IVA column.
		''' </summary>
		Public Const TableField_SubTotCostoAggPerc As String = "SubTotCostoAggPerc"
		Public Const TableField_SubTotCostoAggVal As String = "SubTotCostoAggVal"
		Public Const TableField_SubTotScontoPerc As String = "SubTotScontoPerc"
		Public Const TableField_SubTotScontoVal As String = "SubTotScontoVal"
		Public Const TableField_SpeseTrasportoVal As String = "SpeseTrasportoVal"
		Public Const TableField_SpeseTrasportoPerc As String = "SpeseTrasportoPerc"
		Public Const TableField_SpeseTrasportoIVA As String = "SpeseTrasportoIVA"
		Public Const TableField_FLMultiForn As String = "FLMultiForn"
		Public Const TableField_DataTrasmissione As String = "DataTrasmissione"
		Public Const TableField_DecArrotondamento As String = "DecArrotondamento"
		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_FLEmessaFattVend As String = "FLEmessaFattVend"
		Public Const TableField_FLIsDocRif As String = "FLIsDocRif"
		Public Const TableField_FLEsportato As String = "FLEsportato"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- VIEW
		Public Const TableField_CodPV As String = "CodPV"
		Public Const TableField_CodForn As String = "CodForn"
		Public Const TableField_CodFornCeDi As String = "CodFornCeDi"

		Public Const TableField_DescrPV As String = "DescrPV"
		Public Const TableField_DescrForn As String = "DescrForn"
		Public Const TableField_DescrFornCeDi As String = "DescrFornCeDi"

		Public Const TableField_CodNegozio As String = "CodNegozio"

		Public Const TableField_DescrTipo As String = "DescrTipo"
		Public Const TableField_DescrStato As String = "DescrStato"

		''' <summary>
		''' Imponibile, Imposta and Totale are listed only among the view columns; the table section
		''' has no amount columns of these names.
		''' </summary>
		Public Const TableField_Imponibile As String = "Imponibile"
		Public Const TableField_Imposta As String = "Imposta"
		Public Const TableField_Totale As String = "Totale"

		' --- DOC RIF
		Public Const TableField_IDDocAcqTestataImport As String = "IDDocAcqTestataImport"
		Public Const TableField_IDDocRifatTestataImport As String = "IDDocRifatTestataImport"
		Public Const TableField_IDsDocRif As String = "IDsDocRif"
	End Module

End Namespace
