' Names the RaccoltaFidelity table and view, its columns and captions. The key string
' IDRaccoltaFid is reused verbatim as a column in ScontriniDettaglioConst.
Namespace Sydadex.Base

	Public Module RaccolteFidConst

#Region "Table and View"
		Public Const TableName As String = "RaccoltaFidelity"
		Public Const ViewName As String = "viewRaccoltaFidelity"
#End Region

#Region "Table Fields"
		Public Const TableField_ID As String = "IDRaccoltaFid"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_DataInizio As String = "DataInizio"
		Public Const TableField_DataFine As String = "DataFine"
		''' <summary>
		''' There are three separate dates: DataInizio, DataFine and DataFineRitiroPremi. Each one
		''' has its own caption.
		''' </summary>
		Public Const TableField_DataFineRitiroPremi As String = "DataFineRitiroPremi"
		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_PrioritaCasse As String = "PrioritaCasse"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		''' <summary>
		''' FullDescr is listed without a pseudo marker and has no caption, so it is not shown among
		''' the labelled columns.
		''' </summary>
		Public Const TableField_FullDescr As String = "FullDescr"
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		''' <summary>
		''' Date captions are shortened to "Inizio" and "Fine" and drop the "Data" prefix of their
		''' column names.
		''' </summary>
		Public Const CaptionField_DataInizio As String = "Inizio"
		Public Const CaptionField_DataFine As String = "Fine"
		Public Const CaptionField_DataFineRitiroPremi As String = "Termine Ritiro Premi"
		Public Const CaptionField_Nota As String = "Nota"
#End Region

	End Module

End Namespace
