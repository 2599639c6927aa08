' Publishes one table name, its view name, the column names used with them and captions for four
' columns, all as Public Const strings. Callers copy these values in at compile time, so a changed
' string reaches other assemblies only after they are rebuilt.
Namespace Sydadex.Base
Public Module ArtDiBaVendConst

    ''' <summary>
    ''' Other modules in Sydadex.Base also declare TableName, so an unqualified TableName is
    ''' ambiguous and callers must write ArtDiBaVendConst.TableName.
    ''' </summary>
    Public Const TableName As String = "Articolo_DistintaBaseVend"
    Public Const ViewName As String = "viewArticolo_DistintaBaseVend"

    Public Const TableField_ID As String = "IDArtDistintaBaseVend"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_IDArtComponente As String = "IDArtComponente"
    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_IDUnitaMisura As String = "IDUnitaMisura"
    Public Const TableField_Quantita As String = "Quantita"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_SiglaUM As String = "SiglaUM"
    Public Const TableField_CodStatoArt As String = "CodStatoArt"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Quantita As String = "Q.tà"
    Public Const CaptionField_SiglaUM As String = "U.M."

End Module
End Namespace
