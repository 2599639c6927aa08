' Declares table, view and column-name strings and display captions for
' ClienteFatturazione_Destinazioni.
Namespace Sydadex.Base
Public Module ClienteFattDestinazioniConst

    ' "ClienteFatturazione_Destinazioni"
    Public Const TableName As String = "ClienteFatturazione_Destinazioni"
    ' "viewClienteFatturazione_Destinazioni"
    Public Const ViewName As String = "viewClienteFatturazione_Destinazioni"

    ' "IDClienteFattDest"
    Public Const TableField_ID As String = "IDClienteFattDest"
    Public Const TableField_IDClienteFatt As String = "IDClienteFatt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Citta As String = "Citta"
    Public Const TableField_CAP As String = "CAP"
    Public Const TableField_SiglaProv As String = "SiglaProv"
    Public Const TableField_Indirizzo As String = "Indirizzo"
    Public Const TableField_IDNazione As String = "IDNazione"

    ''' <summary>
    ''' These two are spelled Tablefield_ with a lower-case f. Visual Basic identifiers are
    ''' case-insensitive, so TableField_Telefono and TableField_IndirizzoEmail refer to the same
    ''' constants.
    ''' </summary>
    Public Const Tablefield_Telefono As String = "Telefono"
    Public Const Tablefield_IndirizzoEmail As String = "IndirizzoEmail"
    Public Const TableField_RagioneSociale As String = "RagioneSociale"
    Public Const TableField_PortaleB2B_Password As String = "PortaleB2B_Password"
    ''' <summary>
    ''' IDPV has a DescrPV counterpart below, and CaptionField_DescrPV gives that name its Punto
    ''' Vendita heading.
    ''' </summary>
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_InfoExport As String = "InfoExport"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_Localita As String = "Localita"
    Public Const TableField_IndirizzoCompleto As String = "IndirizzoCompleto"

    
    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Indirizzo As String = "Indirizzo"
    ''' <summary>
    ''' Indirizzo and Localita have captions. IndirizzoCompleto, Citta, CAP and the contact columns
    ''' have none.
    ''' </summary>
    Public Const CaptionField_Localita As String = "Localita"
    Public Const CaptionField_DescrPV As String = "Punto Vendita"
    Public Const CaptionField_Nota As String = "Nota"

End Module
End Namespace
