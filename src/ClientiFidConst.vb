' Gathers the names of the ClienteFidelity table, its view, its columns and caption texts. Table
' columns store codes such as CodSesso or CodTitolo. The group marked for the view adds Descr
' names that match those codes by suffix. Captions cover two of those Descr columns plus the name,
' birth date, address, e-mail and phone fields.
Namespace Sydadex.Base
	Public Module ClientiFidConst

		'--------------------------
		Public Const TableName As String = "ClienteFidelity"
		Public Const ViewName As String = "viewClienteFidelity"


		'--------------------------
		Public Const TableField_ID As String = "IDClienteFid"
		Public Const TableField_Codice As String = "Codice"

		Public Const TableField_Nome As String = "Nome"
		Public Const TableField_Cognome As String = "Cognome"

		Public Const TableField_Indirizzo As String = "Indirizzo"
		Public Const TableField_Citta As String = "Citta"
		Public Const TableField_Prov As String = "Prov"
		Public Const TableField_CAP As String = "CAP"

		Public Const TableField_DataNascita As String = "DataNascita"
		Public Const TableField_CittaNascita As String = "CittaNascita"
		Public Const TableField_CodSesso As String = "CodSesso"
		Public Const TableField_CodProfessione As String = "CodProfessione"
		Public Const TableField_CodLivelloIstruzione As String = "CodLivelloIstruzione"
		Public Const TableField_CodStatoCivile As String = "CodStatoCivile"
		Public Const TableField_CodTitolo As String = "CodTitolo"

		''' <summary>
		''' The phone columns are Telefono1, Telefono2 and TelMobile, unlike the Telefono, Telefono2
		''' and Telefono3 columns in ClientiFattConst.
		''' </summary>
		Public Const TableField_Telefono1 As String = "Telefono1"
		Public Const TableField_Telefono2 As String = "Telefono2"
		Public Const TableField_TelMobile As String = "TelMobile"
		Public Const TableField_IndirizzoEMail As String = "IndirizzoEMail"

		Public Const TableField_DataInserimento As String = "DataInserimento"
		Public Const TableField_DataModifica As String = "DataModifica"
		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		'Per la vista
		Public Const TableField_DescrSesso As String = "DescrSesso"
		Public Const TableField_DescrProfessione As String = "DescrProfessione"
		Public Const TableField_DescrLivelloIstruzione As String = "DescrLivelloIstruzione"
		Public Const TableField_DescrStatoCivile As String = "DescrStatoCivile"
		Public Const TableField_DescrTitolo As String = "DescrTitolo"
		'-----------------
		Public Const CaptionField_DescrTitolo As String = "Titolo"
		Public Const CaptionField_Nome As String = "Nome"
		Public Const CaptionField_Cognome As String = "Cognome"
		Public Const CaptionField_DataNascita As String = "Data Nascita"
		''' <summary>
		''' "Città" contains an accented character, so the file encoding must keep it intact.
		''' </summary>
		Public Const CaptionField_Citta As String = "Città"
		Public Const CaptionField_CAP As String = "C.A.P."
		Public Const CaptionField_IndirizzoEMail As String = "E-Mail"
		Public Const CaptionField_DescrSesso As String = "Sesso"
		Public Const CaptionField_Telefono1 As String = "Tel. 1"
		Public Const CaptionField_Telefono2 As String = "Tel. 2"
		Public Const CaptionField_TelMobile As String = "Tel. Mobile"
		Public Const CaptionField_Indirizzo As String = "Indirizzo"

	End Module
End Namespace
