' Names a view and its columns as string constants. TableName and ViewName hold the same string,
' and the key column is IDArt, which matches TableField_IDArt in the other DocsTouch modules.
Namespace Sydadex.Base
Public Module DocsTouchArticoliConst
    Public Const TableName As String = "viewOrdersTouchArticolo"
    Public Const ViewName As String = "viewOrdersTouchArticolo"

    Public Const TableField_ID As String = "IDArt"
    Public Const TableField_CodStato As String = "CodStato"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_DescrBreve As String = "DescrBreve"
    Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
    Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"
    ''' <summary>
    ''' IDAliquotaIVA, CodAliquotaIVA and AliquotaIVA are three separate column names. Likewise,
    ''' RepartoCassa comes in ID, Cod and Descr forms.
    ''' </summary>
    Public Const TableField_IDAliquotaIVA As String = "IDAliquotaIVA"
    Public Const TableField_CodAliquotaIVA As String = "CodAliquotaIVA"
    Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
    Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
    Public Const TableField_CodRepartoCassa As String = "CodRepartoCassa"
    Public Const TableField_DescrRepartoCassa As String = "DescrRepartoCassa"
End Module
End Namespace
