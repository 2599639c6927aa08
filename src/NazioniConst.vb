' Names the Nazione table and its columns as string constants; unlike most sibling modules, it
' declares no view name and no captions.
Namespace Sydadex.Base
Public Module NazioniConst

    Public Const TableName = "Nazione"

    Public Const TableField_ID = "IDNazione"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_SiglaEstesa = "SiglaEstesa"
    Public Const TableField_Sigla = "Sigla"
    Public Const TableField_FLDefault = "FLDefault"
    Public Const TableField_TimeStampCol = "TimeStampCol"

End Module
End Namespace
