' Holds the name strings for the Fornitore_Articoli_PrezziListino table and its view, and the
' column names used with them. Each adjustment has both a value column and a percentage column:
' CostoAggVal with CostoAggPerc, and ScontoVal with ScontoPerc. The end of validity has two column
' names, DataFineValidita and DataFineValiditaTesto.
Namespace Sydadex.Base
Public Module ArtFornPrezziListinoConst

    Public Const TableName As String = "Fornitore_Articoli_PrezziListino"
    Public Const ViewName As String = "viewFornitore_Articoli_PrezziListino"

    Public Const TableField_ID As String = "IDArtFornPrezzoListino"
    ''' <summary>
    ''' IDArtForn, IDArt and IDFornitore are three distinct column names, and the last two sit in
    ''' the block after TableField_TimeStampCol.
    ''' </summary>
    Public Const TableField_IDArtForn As String = "IDArtForn"
    Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"
    Public Const TableField_CodClusterPrezzi As String = "CodClusterPrezzi"
    Public Const TableField_DescrClusterPrezzi As String = "DescrClusterPrezzi"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_Prezzo As String = "Prezzo"
    Public Const TableField_DataInizioValidita As String = "DataInizioValidita"
    Public Const TableField_DataFineValidita As String = "DataFineValidita"
    Public Const TableField_DataFineValiditaTesto As String = "DataFineValiditaTesto"
    Public Const TableField_CostoAggVal As String = "CostoAggVal"
    Public Const TableField_CostoAggPerc As String = "CostoAggPerc"
    Public Const TableField_ScontoVal As String = "ScontoVal"
    Public Const TableField_ScontoPerc As String = "ScontoPerc"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_DescrForn As String = "DescrForn"
    Public Const TableField_CodArtForn As String = "CodArtForn"
    Public Const TableField_PezziCartone As String = "PezziCartone"
    ''' <summary>
    ''' PrezzoNetto is its own column name, distinct from Prezzo in the block above.
    ''' </summary>
    Public Const TableField_PrezzoNetto As String = "PrezzoNetto"
    Public Const TableField_CodStatoArt As String = "CodStatoArt"

End Module
End Namespace
