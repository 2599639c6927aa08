' Declares the table name, view name and column-name strings for Fornitore_Articoli. Names such as
' TableField_Descrizione and TableName recur across the modules of this namespace, so callers
' write ArticoliFornConst.TableField_Descrizione.
Namespace Sydadex.Base
Public Module ArticoliFornConst

    ' "Fornitore_Articoli"
    Public Const TableName As String = "Fornitore_Articoli"
    ' "viewFornitore_Articoli"
    Public Const ViewName As String = "viewFornitore_Articoli"

    ' "IDArtForn"
    Public Const TableField_ID As String = "IDArtForn"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    ''' <summary>
    ''' Same text as ArticoliConst.TableField_ID, but a separate constant, so changing one does not
    ''' change the other.
    ''' </summary>
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_CodArtForn As String = "CodArtForn"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_NumRigaListino As String = "NumRigaListino"
    Public Const TableField_PezziCartone As String = "PezziCartone"
    Public Const TableField_PalletNumImballiStrato As String = "PalletNumImballiStrato"
    Public Const TableField_PalletNumImballi As String = "PalletNumImballi"
    Public Const TableField_PalletNumStrati As String = "PalletNumStrati"
    Public Const TableField_FLAttivo As String = "FLAttivo"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' The names after the blank line pair with the ID columns above, e.g. CodForn and DescrForn
    ''' beside IDFornitore, and CodArt and DescrArt beside IDArt.
    ''' </summary>
    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_DescrForn As String = "DescrForn"
    Public Const TableField_FLEsportato As String = "FLEsportato"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_CodStatoArt As String = "CodStatoArt"
    Public Const TableField_DataInserimento As String = "DataInserimento"


End Module
End Namespace
