' Names the RegistratoreCassa_Tender table and its columns as string constants. The string text,
' not the constant's name, is what has to match the schema.
Imports Microsoft.VisualBasic

Namespace Sydadex.Base
    Public Module TendersRegCassaConst

        ''' <summary>
        ''' Every module in Sydadex.Base declares a member named TableName. Code that imports the
        ''' namespace must therefore write it qualified, as TendersRegCassaConst.TableName, or the
        ''' reference is ambiguous.
        ''' </summary>
        Public Const TableName As String = "RegistratoreCassa_Tender"

        Public Const TableField_ID As String = "IDTenderRegCassa"
        Public Const TableField_IDPV As String = "IDPV"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_Descrizione As String = "Descrizione"
        Public Const TableField_FLContanti As String = "FLContanti"
        Public Const TableField_FLElettronico As String = "FLElettronico"
        Public Const TableField_FLBuonoPasto As String = "FLBuonoPasto"
        Public Const TableField_FLBuonoPastoElettronico As String = "FLBuonoPastoElettronico"
        Public Const TableField_FLBuonoSconto As String = "FLBuonoSconto"
        Public Const TableField_FLScontrinoEComm As String = "FLScontrinoEComm"
        Public Const TableField_Nota As String = "Nota"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"

    End Module
End Namespace
