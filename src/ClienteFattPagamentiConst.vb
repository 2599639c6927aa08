' Declares table, view, column and caption strings for ClienteFatturazione_Pagamenti.
Namespace Sydadex.Base
Public Module ClienteFattPagamentiConst

    ' "ClienteFatturazione_Pagamenti"
    Public Const TableName As String = "ClienteFatturazione_Pagamenti"
    ' "viewClienteFatturazione_Pagamenti"
    Public Const ViewName As String = "viewClienteFatturazione_Pagamenti"

    'IDPagamentoClienteFatt
    Public Const TableField_ID As String = "IDPagamentoClienteFatt"
    ''' <summary>
    ''' IDClienteFatt has the same text as ClienteFattDestinazioniConst.TableField_IDClienteFatt.
    ''' IDContoCorrente likewise matches ClienteFattSchemiPagConst.TableField_IDContoCorrente.
    ''' </summary>
    Public Const TableField_IDClienteFatt As String = "IDClienteFatt"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_IDContoCorrente As String = "IDContoCorrente"
    Public Const TableField_NumeroAssegno As String = "NumeroAssegno"
    Public Const TableField_CROBonifico As String = "CROBonifico"
    Public Const TableField_DataValuta As String = "DataValuta"
    Public Const TableField_InfoAggiuntive As String = "InfoAggiuntive"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' The names after the blank line add DescrTipo beside CodTipo, DescrContoCorrente beside
    ''' IDContoCorrente, CodClienteFatt and NominativoClienteFatt beside IDClienteFatt, and Importo.
    ''' </summary>
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_DescrContoCorrente As String = "DescrContoCorrente"
    Public Const TableField_CodClienteFatt As String = "CodClienteFatt"
    Public Const TableField_NominativoClienteFatt As String = "NominativoClienteFatt"
    Public Const TableField_Importo As String = "Importo"

    ''' <summary>
    ''' IDsScadenzePagamento stands apart from the other names and has no caption.
    ''' </summary>
    Public Const TableField_IDsScadenzePagamento As String = "IDsScadenzePagamento"

    ''' <summary>
    ''' Captions pair with columns only by suffix. CaptionField_RagioneSociale's suffix has no
    ''' TableField_ twin in this module, and NominativoClienteFatt has no caption.
    ''' </summary>
    Public Const CaptionField_CodClienteFatt As String = "Cod. Cliente"
    Public Const CaptionField_RagioneSociale As String = "Ragione Sociale"
    Public Const CaptionField_DescrContoCorrente As String = "Conto Corrente"
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_NumeroAssegno As String = "Numero Assegno"
    Public Const CaptionField_CROBonifico As String = "CRO Bonifico"
    Public Const CaptionField_DataValuta As String = "Data Valuta"
    Public Const CaptionField_Importo As String = "Importo"
    Public Const CaptionField_InfoAggiuntive As String = "Info Aggiuntive"
    Public Const CaptionField_Nota As String = "Nota"

End Module
End Namespace
