' String constants naming the Produttore table, each of its columns and the display captions for
' part of those columns. Column names sit in the Table Fields region and label texts in the Fields
' Captions region, so a column can have a TableField_ constant with no matching CaptionField_ one.
' Indirizzo, Citta, CAP, PartitaIVA, PathImmagine and FLImgToEComm are such columns here. Because
' every member is a Const, its literal is copied into each assembly that references it at compile
' time, so a changed value only reaches those assemblies after they are rebuilt.
Namespace Sydadex.Base

	Public Module ProduttoriConst

#Region "Table"
		''' <summary>
		''' Every module in Sydadex.Base declares TableName, and VB lifts module members to namespace
		''' scope, so an unqualified TableName is ambiguous and will not compile. Always write
		''' ProduttoriConst.TableName.
		''' </summary>
		Public Const TableName As String = "Produttore"
#End Region

#Region "Table Fields"
		''' <summary>
		''' The key column carries the table name (IDProduttore). Codice and Descrizione reuse the
		''' exact column spelling found in the other modules of this namespace.
		''' </summary>
		Public Const TableField_ID As String = "IDProduttore"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_Indirizzo As String = "Indirizzo"
		Public Const TableField_Citta As String = "Citta"
		Public Const TableField_CAP As String = "CAP"
		Public Const TableField_PartitaIVA As String = "PartitaIVA"
		''' <summary>
		''' Contacts are flattened into five numbered groups, Referente1 to Referente5. Each group
		''' has the same six columns in the same order: Nominativo, Titolo, NumTelUff, NumTelCell,
		''' NumTelFax and IndEMail. A further contact would need six more constants here and six
		''' captions below, following the same pattern.
		''' </summary>
		Public Const TableField_Referente1_Nominativo As String = "Referente1_Nominativo"
		Public Const TableField_Referente1_Titolo As String = "Referente1_Titolo"
		Public Const TableField_Referente1_NumTelUff As String = "Referente1_NumTelUff"
		Public Const TableField_Referente1_NumTelCell As String = "Referente1_NumTelCell"
		Public Const TableField_Referente1_NumTelFax As String = "Referente1_NumTelFax"
		Public Const TableField_Referente1_IndEMail As String = "Referente1_IndEMail"
		Public Const TableField_Referente2_Nominativo As String = "Referente2_Nominativo"
		Public Const TableField_Referente2_Titolo As String = "Referente2_Titolo"
		Public Const TableField_Referente2_NumTelUff As String = "Referente2_NumTelUff"
		Public Const TableField_Referente2_NumTelCell As String = "Referente2_NumTelCell"
		Public Const TableField_Referente2_NumTelFax As String = "Referente2_NumTelFax"
		Public Const TableField_Referente2_IndEMail As String = "Referente2_IndEMail"
		Public Const TableField_Referente3_Nominativo As String = "Referente3_Nominativo"
		Public Const TableField_Referente3_Titolo As String = "Referente3_Titolo"
		Public Const TableField_Referente3_NumTelUff As String = "Referente3_NumTelUff"
		Public Const TableField_Referente3_NumTelCell As String = "Referente3_NumTelCell"
		Public Const TableField_Referente3_NumTelFax As String = "Referente3_NumTelFax"
		Public Const TableField_Referente3_IndEMail As String = "Referente3_IndEMail"
		Public Const TableField_Referente4_Nominativo As String = "Referente4_Nominativo"
		Public Const TableField_Referente4_Titolo As String = "Referente4_Titolo"
		Public Const TableField_Referente4_NumTelUff As String = "Referente4_NumTelUff"
		Public Const TableField_Referente4_NumTelCell As String = "Referente4_NumTelCell"
		Public Const TableField_Referente4_NumTelFax As String = "Referente4_NumTelFax"
		Public Const TableField_Referente4_IndEMail As String = "Referente4_IndEMail"
		Public Const TableField_Referente5_Nominativo As String = "Referente5_Nominativo"
		Public Const TableField_Referente5_Titolo As String = "Referente5_Titolo"
		Public Const TableField_Referente5_NumTelUff As String = "Referente5_NumTelUff"
		Public Const TableField_Referente5_NumTelCell As String = "Referente5_NumTelCell"
		Public Const TableField_Referente5_NumTelFax As String = "Referente5_NumTelFax"
		Public Const TableField_Referente5_IndEMail As String = "Referente5_IndEMail"
		''' <summary>
		''' PathImmagine and FLImgToEComm have no caption constants in the region below.
		''' </summary>
		Public Const TableField_PathImmagine As String = "PathImmagine"
		Public Const TableField_FLImgToEComm As String = "FLImgToEComm"
		Public Const TableField_Nota As String = "Nota"
		''' <summary>
		''' The same TimeStampCol string is declared in most table modules of this namespace, so the
		''' value is shared across tables rather than specific to Produttore.
		''' </summary>
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
#End Region

#Region "Fields Captions"
		''' <summary>
		''' Captions are not the field names with spaces added. For example, Referente1_NumTelUff is
		''' labelled "Referente 1 Num. Tel. Uff.". A label therefore has to be taken from its own
		''' constant, not derived from the column string.
		''' </summary>
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		Public Const CaptionField_Referente1_Nominativo As String = "Referente 1 Nominativo"
		Public Const CaptionField_Referente1_Titolo As String = "Referente 1 Titolo"
		Public Const CaptionField_Referente1_NumTelUff As String = "Referente 1 Num. Tel. Uff."
		Public Const CaptionField_Referente1_NumTelCell As String = "Referente 1 Num. Tel. Cell."
		Public Const CaptionField_Referente1_NumTelFax As String = "Referente 1 Num. Tel. Fax"
		Public Const CaptionField_Referente1_IndEMail As String = "Referente 1 Ind. E-Mail"
		Public Const CaptionField_Referente2_Nominativo As String = "Referente 2 Nominativo"
		Public Const CaptionField_Referente2_Titolo As String = "Referente 2 Titolo"
		Public Const CaptionField_Referente2_NumTelUff As String = "Referente 2 Num. Tel. Uff."
		Public Const CaptionField_Referente2_NumTelCell As String = "Referente 2 Num. Tel. Cell."
		Public Const CaptionField_Referente2_NumTelFax As String = "Referente 2 Num. Tel. Fax"
		Public Const CaptionField_Referente2_IndEMail As String = "Referente 2 Ind. E-Mail"
		Public Const CaptionField_Referente3_Nominativo As String = "Referente 3 Nominativo"
		Public Const CaptionField_Referente3_Titolo As String = "Referente 3 Titolo"
		Public Const CaptionField_Referente3_NumTelUff As String = "Referente 3 Num. Tel. Uff."
		Public Const CaptionField_Referente3_NumTelCell As String = "Referente 3 Num. Tel. Cell."
		Public Const CaptionField_Referente3_NumTelFax As String = "Referente 3 Num. Tel. Fax"
		Public Const CaptionField_Referente3_IndEMail As String = "Referente 3 Ind. E-Mail"
		Public Const CaptionField_Referente4_Nominativo As String = "Referente 4 Nominativo"
		Public Const CaptionField_Referente4_Titolo As String = "Referente 4 Titolo"
		Public Const CaptionField_Referente4_NumTelUff As String = "Referente 4 Num. Tel. Uff."
		Public Const CaptionField_Referente4_NumTelCell As String = "Referente 4 Num. Tel. Cell."
		Public Const CaptionField_Referente4_NumTelFax As String = "Referente 4 Num. Tel. Fax"
		Public Const CaptionField_Referente4_IndEMail As String = "Referente 4 Ind. E-Mail"
		Public Const CaptionField_Referente5_Nominativo As String = "Referente 5 Nominativo"
		Public Const CaptionField_Referente5_Titolo As String = "Referente 5 Titolo"
		Public Const CaptionField_Referente5_NumTelUff As String = "Referente 5 Num. Tel. Uff."
		Public Const CaptionField_Referente5_NumTelCell As String = "Referente 5 Num. Tel. Cell."
		Public Const CaptionField_Referente5_NumTelFax As String = "Referente 5 Num. Tel. Fax"
		Public Const CaptionField_Referente5_IndEMail As String = "Referente 5 Ind. E-Mail"
		''' <summary>
		''' Nota is the last caption. Among the plain columns, only Codice, Descrizione and Nota
		''' have labels; the contact columns are the rest of the list.
		''' </summary>
		Public Const CaptionField_Nota As String = "Nota"
#End Region

	End Module

End Namespace
