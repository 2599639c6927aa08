' Gathers the names of the Gestioni table, its view and their columns as string constants, so
' every caller spells each name the same way.
Namespace Sydadex.Base
Public Module GestioniConst

    Public Const TableName As String = "Gestioni"
    Public Const ViewName As String = "viewGestioni"

    Public Const TableField_ID As String = "IDGestione"
    Public Const TableField_IDModulo As String = "IDModulo"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_CodAbilitazione As String = "CodAbilitazione"
    Public Const TableField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' The encoded form has its own column name, separate from the plain CodAbilitazione.
    ''' </summary>
    Public Const TableField_CodAbilitazioneEncoded As String = "CodAbilitazioneEncoded"

    ' ULTERIORI CAMPI VIEW
    Public Const TableField_DescrModulo As String = "DescrModulo"
    ''' <summary>
    ''' Ordinamento, like DescrModulo, is listed among the extra view fields and has no table column
    ''' constant of the same name.
    ''' </summary>
    Public Const TableField_Ordinamento As String = "Ordinamento"

End Module
End Namespace
