' Lists names for viewClienteFatturazione_StoricoPrezzi: the client and item key columns, the
' document and row columns, pricing columns, further columns after a gap, and captions. TableName
' and ViewName hold the same view string, so whichever a caller picks, it targets the same object.
' The captions use the prefix CaptioField instead of CaptionField, and references must spell it
' that way.
Namespace Sydadex.Base
	Public Module ClientiFattStoricoPrezziConst

		'------------------------------------------------------------------------------
		Public Const TableName As String = "viewClienteFatturazione_StoricoPrezzi"
		Public Const ViewName As String = "viewClienteFatturazione_StoricoPrezzi"

		'------------------------------------------------------------------------------
		Public Const TableField_IDClienteFatt As String = "IDClienteFatt"
		Public Const TableField_IDArt As String = "IDArt"

		Public Const TableField_IDDocVendTestata As String = "IDDocVendTestata"
		Public Const TableField_CodTipoDoc As String = "CodTipoDoc"
		Public Const TableField_DataDoc As String = "DataDoc"
		Public Const TableField_NumeroDoc As String = "NumeroDoc"
		''' <summary>
		''' FLPrezziNettoIVA is also a column in ClientiFattConst. Here it has the caption "Netto
		''' IVA".
		''' </summary>
		Public Const TableField_FLPrezziNettoIVA As String = "FLPrezziNettoIVA"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_Quantita As String = "Quantita"
		Public Const TableField_QtaMisura As String = "QtaMisura"
		Public Const TableField_Prezzo As String = "Prezzo"
		Public Const TableField_CostoAggVal As String = "CostoAggVal"
		Public Const TableField_CostoAggPerc As String = "CostoAggPerc"
		Public Const TableField_ScontoVal As String = "ScontoVal"
		''' <summary>
		''' ScontoPerc is also the name of a column in ClientiFattConst.
		''' </summary>
		Public Const TableField_ScontoPerc As String = "ScontoPerc"
		Public Const TableField_PrezzoNetto As String = "PrezzoNetto"

		''' <summary>
		''' DescrDoc, SiglaUM and Qta have captions below. Quantita, QtaMisura, NumRiga and the
		''' remaining names here and above have none.
		''' </summary>
		Public Const TableField_SiglaUM As String = "SiglaUM"
		Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
		Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"
		Public Const TableField_DescrTipo As String = "DescrTipo"
		Public Const TableField_DescrDoc As String = "DescrDoc"
		Public Const TableField_Qta As String = "Qta"

		'-----------------
		Public Const CaptioField_DescrDoc As String = "Documento"
		Public Const CaptioField_SiglaUM As String = "U.M."
		''' <summary>
		''' "Q.tà" contains an accented character, so the source file's encoding must preserve it.
		''' </summary>
		Public Const CaptioField_Qta As String = "Q.tà"
		Public Const CaptioField_Prezzo As String = "Prezzo"
		Public Const CaptioField_CostoAggVal As String = "Costo Agg. Val."
		Public Const CaptioField_CostoAggPerc As String = "Costo Agg. %"
		Public Const CaptioField_ScontoVal As String = "Sconto Val."
		Public Const CaptioField_ScontoPerc As String = "Sconto %"
		Public Const CaptioField_PrezzoNetto As String = "Prezzo Netto"
		Public Const CaptioField_FLPrezziNettoIVA As String = "Netto IVA"

	End Module
End Namespace
