' Names the PuntoVendita_Calendario table and view. There is no TableField_ID; each row carries
' IDPV, the same string as the PuntoVendita key, together with Data and three FL flag columns. No
' captions are defined.
Namespace Sydadex.Base

	Public Module PuntoVenditaCalendarioConst

#Region "Table and View"
		Public Const TableName As String = "PuntoVendita_Calendario"
		Public Const ViewName As String = "viewPuntoVendita_Calendario"
#End Region

#Region "Table Fields"
		Public Const TableField_IDPV As String = "IDPV"
		Public Const TableField_Data As String = "Data"
		Public Const TableField_FLGiornoChiusura As String = "FLGiornoChiusura"
		Public Const TableField_FLDCPresente As String = "FLDCPresente"
		Public Const TableField_FLDCInfoIVAPresenti As String = "FLDCInfoIVAPresenti"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"
		' Campi "Pseudo" (On The Fly)
		Public Const TableField_CodStato As String = "CodStato"
		''' <summary>
		''' CodStato, Anno and Giorno follow the pseudo marker, so under that marker's rule they are
		''' not stored in PuntoVendita_Calendario.
		''' </summary>
		Public Const TableField_Anno As String = "Anno"
		Public Const TableField_Giorno As String = "Giorno"
#End Region

	End Module

End Namespace
