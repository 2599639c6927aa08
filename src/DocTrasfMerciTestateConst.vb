' Names of the goods transfer header table and its view, their columns, and display captions, as
' compile-time string constants. A header has a source point of sale, IDPVSorg, and a destination,
' IDPVDest. In the view each of them is paired with a Cod and a Descr column, and each of those
' has its own caption.
Namespace Sydadex.Base

	Public Module DocTrasfMerciTestateConst
		Public Const TableName As String = "DocTrasfMerciTestata"
		Public Const ViewName As String = "viewDocTrasfMerciTestata"

		Public Const TableField_ID As String = "IDDocTrasfMerciTestata"
		Public Const TableField_IDPVSorg As String = "IDPVSorg"
		Public Const TableField_IDPVDest As String = "IDPVDest"
		Public Const TableField_CodStato As String = "CodStato"
		''' <summary>
		''' Numero and Suffisso are separate columns; only Numero has a caption.
		''' </summary>
		Public Const TableField_Numero As String = "Numero"
		Public Const TableField_Suffisso As String = "Suffisso"
		Public Const TableField_Data As String = "Data"

		Public Const TableField_Imponibile As String = "Imponibile"
		Public Const TableField_Imposta As String = "Imposta"
		Public Const TableField_NumColli As String = "NumColli"

		Public Const TableField_FLIsDocRif As String = "FLIsDocRif"
		Public Const TableField_FLEsportato As String = "FLEsportato"

		Public Const TableField_WSID As String = "WSID"

		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- View View
		Public Const TableField_Totale As String = "Totale"
		Public Const TableField_CodPVSorg As String = "CodPVSorg"
		Public Const TableField_DescrPVSorg As String = "DescrPVSorg"
		Public Const TableField_CodPVDest As String = "CodPVDest"
		Public Const TableField_DescrPVDest As String = "DescrPVDest"
		Public Const TableField_DescrStato As String = "DescrStato"

		' --- DOC RIF
		Public Const TableField_IDDocVendTestataImport As String = "IDDocVendTestataImport"


		Public Const CaptionField_CodPVSorg As String = "Cod. PV Sorg."
		Public Const CaptionField_DescrPVSorg As String = "Descr. PV Sorg."
		Public Const CaptionField_CodPVDest As String = "Cod. PV Dest."
		Public Const CaptionField_DescrPVDest As String = "Descr. PV Dest."

		''' <summary>
		''' The caption reads just Stato and drops the Descr prefix of the column it labels.
		''' </summary>
		Public Const CaptionField_DescrStato As String = "Stato"
		Public Const CaptionField_Numero As String = "Numero"
		Public Const CaptionField_Data As String = "Data"
		Public Const CaptionField_Imponibile As String = "Imponibile"
		Public Const CaptionField_Imposta As String = "Imposta"
		Public Const CaptionField_Totale As String = "Totale"
	End Module

End Namespace
