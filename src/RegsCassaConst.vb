' Names the RegistratoreCassa table and view, its columns and captions. Each register points to a
' PuntoVendita row through IDPV, and its own key IDRegCassa is reused as a column by
' RegsCassaEODConst and ScontriniConst.
Namespace Sydadex.Base

	Public Module RegsCassaConst

#Region "Table and View"
		Public Const TableName As String = "RegistratoreCassa"
		Public Const ViewName As String = "viewRegistratoreCassa"
#End Region

#Region "Table Fields"
		Public Const TableField_ID As String = "IDRegCassa"
		''' <summary>
		''' IDPV has the same literal as PuntiVenditaConst.TableField_ID.
		''' </summary>
		Public Const TableField_IDPV As String = "IDPV"
		Public Const TableField_Codice As String = "Codice"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_CodModelloPrinter As String = "CodModelloPrinter"
		Public Const TableField_CodSottoModelloPrinter As String = "CodSottoModelloPrinter"
		''' <summary>
		''' The FP_ group holds device name, COM port, baud rate, data bits, parity and stop bits,
		''' which are the usual serial-port parameters, plus FP_NumTransOnStart.
		''' </summary>
		Public Const TableField_FP_DeviceName As String = "FP_DeviceName"
		Public Const TableField_FP_ComPort As String = "FP_ComPort"
		Public Const TableField_FP_BaudRate As String = "FP_BaudRate"
		Public Const TableField_FP_DataBits As String = "FP_DataBits"
		Public Const TableField_FP_Parity As String = "FP_Parity"
		Public Const TableField_FP_StopBits As String = "FP_StopBits"
		Public Const TableField_FP_NumTransOnStart As String = "FP_NumTransOnStart"
		''' <summary>
		''' The TPTouch_ group holds a remote command address and port and a data folder path.
		''' </summary>
		Public Const TableField_TPTouch_RemoteCmdAddress As String = "TPTouch_RemoteCmdAddress"
		Public Const TableField_TPTouch_RemoteCmdPort As String = "TPTouch_RemoteCmdPort"
		Public Const TableField_TPTouch_PathCartellaDati As String = "TPTouch_PathCartellaDati"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"			'JOIN PuntoVendita
		Public Const TableField_DescrPV As String = "DescrPV"							'JOIN PuntoVendita
		''' <summary>
		''' DescrModelloPrinter follows the pseudo marker but, unlike the two names above it, has no
		''' join note.
		''' </summary>
		Public Const TableField_DescrModelloPrinter As String = "DescrModelloPrinter"
#End Region

#Region "Fields Captions"
		Public Const CaptionField_Codice As String = "Codice"
		Public Const CaptionField_Descrizione As String = "Descrizione"
		''' <summary>
		''' The member name uses DescrPuntoVendita while the column constant is TableField_DescrPV.
		''' The two have to be matched by hand.
		''' </summary>
		Public Const CaptionField_DescrPuntoVendita As String = "Punto Vendita"
		Public Const CaptionField_DescrModelloPrinter As String = "Modello Printer"
#End Region

	End Module

End Namespace
