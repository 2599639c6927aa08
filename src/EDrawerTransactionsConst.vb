' Names a table, its view and their columns as string constants, plus captions for part of the
' columns.
Namespace Sydadex.Base
Public Module EDrawerTransactionsConst
    Public Const TableName As String = "EDrawerTrans"
    Public Const ViewName As String = "viewEDrawerTrans"

    ''' <summary>
    ''' The key is the table name with ID in front: EDrawerTrans gives IDEDrawerTrans.
    ''' EDrawerTransactionDetailsConst uses the same string.
    ''' </summary>
    Public Const TableField_ID As String = "IDEDrawerTrans"
    ''' <summary>
    ''' This holds the same string as EDrawersConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDEDrawer As String = "IDEDrawer"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Inizio As String = "Inizio"
    Public Const TableField_Fine As String = "Fine"
    ''' <summary>
    ''' ValRichiesti, ValInseriti, ValErogati and ValNonErogati are four separate columns, and each
    ''' has its own caption below.
    ''' </summary>
    Public Const TableField_ValRichiesti As String = "ValRichiesti"
    Public Const TableField_ValInseriti As String = "ValInseriti"
    Public Const TableField_ValErogati As String = "ValErogati"
    Public Const TableField_ValNonErogati As String = "ValNonErogati"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_CodEDrawer As String = "CodEDrawer"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_DescrTipo As String = "DescrTipo"

    ''' <summary>
    ''' Each of the eight caption constants has a suffix that matches a TableField_ constant in this
    ''' module.
    ''' </summary>
    Public Const CaptionField_CodEDrawer As String = "Cassetto"
    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_Inizio As String = "Ora"
    Public Const CaptionField_ValRichiesti As String = "Val. Richiesti"
    Public Const CaptionField_ValInseriti As String = "Val. Inseriti"
    Public Const CaptionField_ValErogati As String = "Val. Erogati"
    Public Const CaptionField_ValNonErogati As String = "Val. Non Erogati"
End Module
End Namespace
