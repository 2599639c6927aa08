' Holds the table, view and column name strings for Articolo_StoricoLotti, along with caption text
' for twelve of its columns. Each caption shares its suffix with a TableField constant; for
' example, CaptionField_QtaGiacenza goes with TableField_QtaGiacenza.
Namespace Sydadex.Base
Public Module ArtStoricoLottiConst

    Public Const TableName As String = "Articolo_StoricoLotti"
    Public Const ViewName As String = "viewArticolo_StoricoLotti"

    ''' <summary>
    ''' TableField_ID holds IDLotto, so callers should read the constant rather than derive the
    ''' column name from the table name.
    ''' </summary>
    Public Const TableField_ID As String = "IDLotto"
    Public Const TableField_IDArt As String = "IDArt"
    ''' <summary>
    ''' CodTipoDoc, IDDoc and CodTipo are three separate column names. The first two carry a Doc
    ''' suffix and CodTipo does not.
    ''' </summary>
    Public Const TableField_CodTipoDoc As String = "CodTipoDoc"
    Public Const TableField_IDDoc As String = "IDDoc"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_DataScadenza As String = "DataScadenza"
    Public Const TableField_CodBilancia As String = "CodBilancia"
    Public Const TableField_FLConservazioneATM As String = "FLConservazioneATM"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_DescrTipo As String = "DescrTipo"
    Public Const TableField_Descrizione As String = "Descrizione"

    ''' <summary>
    ''' The Doc-prefixed columns below sit apart from the first block. DocCodPV and DocCodPV2 are
    ''' two distinct columns, so code that needs a single PV code has to choose between them.
    ''' </summary>
    Public Const TableField_InfoDocAcq As String = "InfoDocAcq"
    Public Const TableField_DocCodPV As String = "DocCodPV"
    Public Const TableField_DocCodPV2 As String = "DocCodPV2"
    Public Const TableField_DocCodForn As String = "DocCodForn"
    Public Const TableField_DocCodTipoDocAcq As String = "DocCodTipoDocAcq"
    Public Const TableField_DocCodRepartoProd As String = "DocCodRepartoProd"
    Public Const TableField_DocCodMagazzinoProd As String = "DocCodMagazzinoProd"
    Public Const TableField_DocCodOperatoreProd As String = "DocCodOperatoreProd"
    Public Const TableField_DocData As String = "DocData"
    Public Const TableField_DocNumero As String = "DocNumero"
    ''' <summary>
    ''' QtaEntrata, QtaUscita and QtaGiacenza each have a caption constant below, and each caption's
    ''' text starts with Q.tà.
    ''' </summary>
    Public Const TableField_QtaEntrata As String = "QtaEntrata"
    Public Const TableField_QtaUscita As String = "QtaUscita"
    Public Const TableField_QtaGiacenza As String = "QtaGiacenza"

    Public Const CaptionField_CodArt As String = "Cod. Art."
    Public Const CaptionField_DescrArt As String = "Descr. Art."
    Public Const CaptionField_Codice As String = "Codice"
    ''' <summary>
    ''' The caption text A.T.M. contains dots while the column name FLConservazioneATM does not, so
    ''' the two strings are never equal.
    ''' </summary>
    Public Const CaptionField_FLConservazioneATM As String = "A.T.M."
    Public Const CaptionField_Data As String = "Data"
    Public Const CaptionField_DataScadenza As String = "Data Scadenza"
    Public Const CaptionField_CodBilancia As String = "Cod. Bilancia"
    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_InfoDocAcq As String = "Info. Doc. Acq."
    Public Const CaptionField_QtaEntrata As String = "Q.tà Entrata"
    Public Const CaptionField_QtaUscita As String = "Q.tà Uscita"
    Public Const CaptionField_QtaGiacenza As String = "Q.tà Giacenza"


End Module
End Namespace
