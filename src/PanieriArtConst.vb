' Names the PaniereArt table, its view, its columns and captions as string constants; its ID
' column string reappears in PanieriArtArtConst.
Namespace Sydadex.Base
Public Module PanieriArtConst

    Public Const TableName = "PaniereArt"
    Public Const ViewName = "viewPaniereArt"

    Public Const TableField_ID = "IDPaniereArt"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ''' <summary>
    ''' Captions equal the column strings.
    ''' </summary>
    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione
    Public Const CaptionField_Nota = TableField_Nota

End Module
End Namespace
