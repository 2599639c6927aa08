' Names the Etichetta_Layout table, its view, their columns and the captions for label layouts.
' Each layout has a type, code, description, layout file and FLDefault flag, and the view adds the
' type's description.
Namespace Sydadex.Base
Public Module LayoutEtichetteConst

    Public Const TableName As String = "Etichetta_Layout"
    Public Const ViewName As String = "viewEtichetta_Layout"

    Public Const TableField_ID As String = "IDLayoutEtichetta"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_FileLayout As String = "FileLayout"
    Public Const TableField_FLDefault As String = "FLDefault"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' CAMPI VIEW AGGIUNTIVI
    Public Const TableField_DescrTipo As String = "DescrTipo"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' DescrTipo, a view-only field, is shown under Tipo, while CodTipo has no caption of its own.
    ''' </summary>
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_FLDefault As String = "Default"

End Module
End Namespace
