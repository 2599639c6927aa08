' Names of the goods transfer line table and its view, their columns, and the captions for them,
' as compile-time string constants. A line carries IDDocTrasfMerciTestata, the same text as
' DocTrasfMerciTestateConst.TableField_ID. It can refer to a sales line through
' IDDocVendTestataRif together with NumRigaRif.
Namespace Sydadex.Base

	Public Module DocTrasfMerciRigheConst
		Public Const TableName As String = "DocTrasfMerciRighe"
		Public Const ViewName As String = "viewDocTrasfMerciRighe"

		Public Const TableField_IDDocTrasfMerciTestata As String = "IDDocTrasfMerciTestata"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_IDArt As String = "IDArt"
		Public Const TableField_IDLotto As String = "IDLotto"

		' --- View View
		Public Const TableField_CodArt As String = "CodArt"

		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
		Public Const TableField_Costo As String = "Costo"

		Public Const TableField_IDUnitaMisura As String = "IDUnitaMisura"

		Public Const TableField_Quantita As String = "Quantita"
		Public Const TableField_QtaMisura As String = "QtaMisura"

		''' <summary>
		''' These two reference column names match the ones declared in DocVendRigheConst.
		''' </summary>
		Public Const TableField_IDDocVendTestataRif As String = "IDDocVendTestataRif"
		Public Const TableField_NumRigaRif As String = "NumRigaRif"

		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- View View
		Public Const TableField_Imponibile As String = "Imponibile"
		Public Const TableField_Imposta As String = "Imposta"
		Public Const TableField_Totale As String = "Totale"
		Public Const TableField_SiglaUnitaMisura As String = "SiglaUnitaMisura"

		' ---------------------------------------------
		Public Const TableField_FLAbilitaGestLotti As String = "FLAbilitaGestLotti"
		Public Const TableField_Lotto As String = "Lotto"
		Public Const TableField_CodTipoLotto As String = "CodTipoLotto"
		Public Const TableField_DataLotto As String = "DataLotto"
		Public Const TableField_DataScadenzaLotto As String = "DataScadenzaLotto"
		' ---------------------------------------------

		Public Const CaptionField_CodArt As String = "Cod.Art."
		Public Const CaptionField_Descrizione As String = "Descrizione"
		Public Const CaptionField_AliquotaIVA As String = "Aliquota I.V.A."
		Public Const CaptionField_Costo As String = "Costo"
		Public Const CaptionField_SiglaUnitaMisura As String = "Unità Misura"
		Public Const CaptionField_Quantita As String = "Quantità"
		Public Const CaptionField_QtaMisura As String = "Quantità Misura"
		Public Const CaptionField_ImponibileRiga As String = "Imponibile"
		Public Const CaptionField_ImpostaRiga As String = "Imposta"
		Public Const CaptionField_TotaleRiga As String = "Totale"

		' ---------------------------------------------
		Public Const CaptionField_Lotto As String = "Lotto"
		Public Const CaptionField_DataLotto As String = "Data Lotto"
		Public Const CaptionField_DataScadenzaLotto As String = "Data Scadenza Lotto"
		' ---------------------------------------------
	End Module

End Namespace
