' Names the MsgFidelity_Template table, its columns and their captions as string constants.
Namespace Sydadex.Base
Public Module MsgFidTemplatesConst

    Public Const TableName = "MsgFidelity_Template"
    Public Const ViewName = "MsgFidelity_Template"

    Public Const TableField_ID = "IDMsgFidTemplate"
    Public Const TableField_CodTipo = "CodTipo"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_Testo = "Testo"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeSCampCol = "TimeSCampCol"

    ''' <summary>
    ''' All four captions are the column strings themselves, so caption text follows any rename of
    ''' these columns.
    ''' </summary>
    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione
    Public Const CaptionField_Testo = TableField_Testo
    Public Const CaptionField_Nota = TableField_Nota

End Module
End Namespace
