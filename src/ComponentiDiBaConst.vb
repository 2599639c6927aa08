' Names the ComponenteDistintaBase table and view, their columns and captions. The table columns
' end at TimeStampCol, and the group marked for the view adds FLUtilizzato, two Descr columns and
' UltimoCosto.
Namespace Sydadex.Base
    Public Module ComponentiDiBaConst


        '--------------------------
        Public Const TableName As String = "ComponenteDistintaBase"
        Public Const ViewName As String = "viewComponenteDistintaBase"

        '--------------------------
        Public Const TableField_ID As String = "IDCompDistintaBase"
        ''' <summary>
        ''' CodTipo and CodTipoUtilizzo have no captions of their own. Their Descr counterparts in
        ''' the view group do.
        ''' </summary>
        Public Const TableField_CodTipo As String = "CodTipo"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_Descrizione As String = "Descrizione"
        Public Const TableField_CodTipoUtilizzo As String = "CodTipoUtilizzo"
        Public Const TableField_PercScarto As String = "PercScarto"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"

        'Per la vista
        Public Const TableField_FLUtilizzato As String = "FLUtilizzato"
        Public Const TableField_DescrTipo As String = "DescrTipo"
        Public Const TableField_DescrTipoUtilizzo As String = "DescrTipoUtilizzo"
        Public Const TableField_UltimoCosto As String = "UltimoCosto"

        '-----------------
        Public Const CaptionField_Codice As String = "Codice"
        Public Const CaptionField_Descrizione As String = "Descrizione"
        Public Const CaptionField_DescrTipo As String = "Tipo"
        Public Const CaptionField_DescrTipoUtilizzo As String = "Tipo Utilizzo"
        Public Const CaptionField_UltimoCosto As String = "Ultimo Costo"
        Public Const CaptionField_PercScarto As String = "% Scarto"

    End Module
End Namespace
