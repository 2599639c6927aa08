' TableName and ViewName are both ListaClientiFidelity_Condizioni, so the view fields below come
' from that same object. Rows refer to a fidelity customer list by IDListaClientiFid, the ID
' column name of ListeClientiFidConst, and carry an order, a type code and a required flag.
Namespace Sydadex.Base
Public Module ListaClientiFidCondizioniConst

    Public Const TableName As String = "ListaClientiFidelity_Condizioni"
    Public Const ViewName As String = "ListaClientiFidelity_Condizioni"

    Public Const TableField_IDListaClientiFid As String = "IDListaClientiFid"
    Public Const TableField_Ordine As String = "Ordine"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_FLRequired As String = "FLRequired"

    ' COLONNE AGGIUNTIVE --> VIEW
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_DescrTemplate As String = "DescrTemplate"

    ''' <summary>
    ''' Descrizione, Giorni, the two reference values and the two date periods have captions but no
    ''' column constant in this module.
    ''' </summary>
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_FLRequired As String = "Necessaria"
    Public Const CaptionField_Giorni As String = "Giorni"
    Public Const CaptionField_ValoreRif1 As String = "Valore Riferimento 1"
    Public Const CaptionField_ValoreRif2 As String = "Valore Riferimento 2"
    Public Const CaptionField_Periodo1_DataInizio As String = "Periodo 1 Data Inizio"
    Public Const CaptionField_Periodo1_DataFine As String = "Periodo 1 Data Fine"
    Public Const CaptionField_Periodo2_DataInizio As String = "Periodo 2 Data Inizio"
    Public Const CaptionField_Periodo2_DataFine As String = "Periodo 2 Data Fine"

End Module
End Namespace
