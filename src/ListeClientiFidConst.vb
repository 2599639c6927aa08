' Names the ListaClientiFidelity table, its view, their columns and the captions. Each fidelity
' customer list has a type code, a code, a description and a note, and the view adds the type's
' description.
Namespace Sydadex.Base
Public Module ListeClientiFidConst

    Public Const TableName As String = "ListaClientiFidelity"
    Public Const ViewName As String = "viewListaClientiFidelity"

    ''' <summary>
    ''' The same string serves as the link column in ListaClientiFidCondizioniConst.
    ''' </summary>
    Public Const TableField_ID As String = "IDListaClientiFid"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Nota As String = "Nota"

    ' CAMPI VIEW AGGIUNTIVI
    Public Const TableField_DescrTipo As String = "DescrTipo"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Nota As String = "Nota"
    Public Const CaptionField_DescrTipo As String = "Tipo"

End Module
End Namespace
