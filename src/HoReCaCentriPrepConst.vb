' Names the HoReCa_CentroPreparazione table, its view, their columns and the grid captions as
' string constants. Each row carries an IDPV, and the view adds the point of sale code and
' description.
Namespace Sydadex.Base
Public Module HoReCaCentriPrepConst

    Public Const TableName As String = "HoReCa_CentroPreparazione"
    Public Const ViewName As String = "viewHoReCa_CentroPreparazione"

    Public Const TableField_ID As String = "IDHoReCaCentroPrep"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' ULTERIORI CAMPI VIEW
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"

    ''' <summary>
    ''' This caption text differs from the column name CodPV, so headers take CaptionField_CodPV and
    ''' data access takes TableField_CodPV.
    ''' </summary>
    Public Const CaptionField_CodPV As String = "Codice P.V."
    Public Const CaptionField_DescrPV As String = "Descr. P.V."

End Module
End Namespace
