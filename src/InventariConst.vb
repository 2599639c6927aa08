' Names the Inventario table, its view, their columns and the captions. A row is one inventory for
' a point of sale, with a number, type and state codes, a date, an attualizzazione user and date,
' an exported flag and a note. The view adds the type and state descriptions, the point of sale
' code and description, an article count and a total value.
Namespace Sydadex.Base
Public Module InventariConst

    Public Const TableName As String = "Inventario"
    Public Const ViewName As String = "viewInventario"

    Public Const TableField_ID As String = "IDInventario"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_Numero As String = "Numero"
    Public Const TableField_CodTipo As String = "CodTipo"
    ''' <summary>
    ''' CodTipo and CodStato hold codes. Their readable texts are the view fields DescrTipo and
    ''' DescrStato, which carry the captions Tipo and Stato.
    ''' </summary>
    Public Const TableField_CodStato As String = "CodStato"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_IDUtenteAtt As String = "IDUtenteAtt"
    Public Const TableField_DataAtt As String = "DataAtt"
    Public Const TableField_FLEsportato As String = "FLEsportato"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' CAMPI AGGIUNTIVI COME DA VIEW
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_DescrStato As String = "DescrStato"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    ''' <summary>
    ''' NumArt and ValoreTotale are listed only among the view fields, with no table column
    ''' constant.
    ''' </summary>
    Public Const TableField_NumArt As String = "NumArt"
    Public Const TableField_ValoreTotale As String = "ValoreTotale"

    ' CAPTIONS
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_DescrStato As String = "Stato"
    Public Const CaptionField_Numero As String = "Numero"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_CodPV As String = "Codice Punto Vendita"
    Public Const CaptionField_DescrPV As String = "Descrizione Punto Vendita"
    Public Const CaptionField_DataAtt As String = "Data Attualizzazione"
    Public Const CaptionField_NumArt As String = "Num. Articoli"
    Public Const CaptionField_ValoreTotale As String = "Valore Totale"

End Module
End Namespace
