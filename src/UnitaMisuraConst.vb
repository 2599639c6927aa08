' Names the UnitaMisura table and its columns as string constants. As with the other modules, the
' Const text is compiled into callers.
Imports System.Runtime.CompilerServices

Namespace Sydadex.Base
    Public Module UnitaMisuraConst


        Public Const TableName As String = "UnitaMisura"

        Public Const TableField_ID As String = "IDUnitaMisura"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_Descrizione As String = "Descrizione"
        Public Const TableField_Sigla As String = "Sigla"
        ''' <summary>
        ''' SiglaUMRif and CoefConvUMRif are columns separate from Sigla. Only their names are
        ''' defined here, not their types or how the two relate.
        ''' </summary>
        Public Const TableField_SiglaUMRif As String = "SiglaUMRif"
        Public Const TableField_FLImballo As String = "FLImballo"
        Public Const TableField_FLUMVendCorpo As String = "FLUMVendCorpo"
        Public Const TableField_FLUMVendPeso As String = "FLUMVendPeso"
        Public Const TableField_FLUMVendLun As String = "FLUMVendLun"
        Public Const TableField_FLUMVendVol As String = "FLUMVendVol"
        ''' <summary>
        ''' FLDefault and the four FLUMVend columns are independent names. Nothing here limits how
        ''' many of them a row may set.
        ''' </summary>
        Public Const TableField_FLDefault As String = "FLDefault"
        Public Const TableField_CoefConvUMRif As String = "CoefConvUMRif"
        Public Const TableField_Ordinamento As String = "Ordinamento"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"

    End Module

End Namespace
