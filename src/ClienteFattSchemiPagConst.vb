' Declares the table, view and column names with captions for ClienteFatturazione_SchemaPagamento.
Namespace Sydadex.Base
Public Module ClienteFattSchemiPagConst

    ' "ClienteFatturazione_SchemaPagamento"
    Public Const TableName As String = "ClienteFatturazione_SchemaPagamento"
    ' "viewClienteFatturazione_SchemaPagamento"
    Public Const ViewName As String = "viewClienteFatturazione_SchemaPagamento"

    ' "IDSchemaPagClienteFatt"
    Public Const TableField_ID As String = "IDSchemaPagClienteFatt"
    Public Const TableField_Codice As String = "Codice"
    ''' <summary>
    ''' CodTipoPagamento pairs with DescrTipoPagamento below, whose caption is Tipo.
    ''' </summary>
    Public Const TableField_CodTipoPagamento As String = "CodTipoPagamento"
    Public Const TableField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' Same text as ClienteFattPagamentiConst.TableField_IDContoCorrente, as an independent
    ''' constant.
    ''' </summary>
    Public Const TableField_IDContoCorrente As String = "IDContoCorrente"
    ''' <summary>
    ''' FLDefault and FLDefaultEComm are separate columns, each with its own caption.
    ''' </summary>
    Public Const TableField_FLDefault As String = "FLDefault"
    Public Const TableField_FLDefaultEComm As String = "FLDefaultEComm"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_DescrTipoPagamento As String = "DescrTipoPagamento"
    Public Const TableField_DescrContoCorrente As String = "DescrContoCorrente"
    ''' <summary>
    ''' ContoCorrenteABI, ContoCorrenteCAB and ContoCorrenteConto sit with DescrContoCorrente beside
    ''' IDContoCorrente, and none of them has a caption.
    ''' </summary>
    Public Const TableField_ContoCorrenteABI As String = "ContoCorrenteABI"
    Public Const TableField_ContoCorrenteCAB As String = "ContoCorrenteCAB"
    Public Const TableField_ContoCorrenteConto As String = "ContoCorrenteConto"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_FLDefault As String = "Predefinito"
    Public Const CaptionField_FLDefaultEComm As String = "Predefinito E-Commerce"
    Public Const CaptionField_Nota As String = "Nota"

    Public Const CaptionField_DescrTipoPagamento As String = "Tipo"

End Module
End Namespace
