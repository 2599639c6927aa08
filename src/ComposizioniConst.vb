' Defines the Composizione table name, its four columns and captions for Codice and Descrizione.
' Like ClusterPrezziConst, it declares no ViewName.
Namespace Sydadex.Base
    Public Module ComposizioniConst

        '-----------------------------------------------------------
        Public Const TableName As String = "Composizione"

        '-----------------------------------------------------------
        Public Const TableField_ID As String = "IDComposizione"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_Descrizione As String = "Descrizione"
        Public Const TableField_TimeStampCol As String = "TimeStampCol"

        Public Const CaptionField_Codice As String = "Codice"
        Public Const CaptionField_Descrizione As String = "Descrizione"

    End Module

End Namespace
