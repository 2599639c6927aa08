' Holds the table, view and column name strings for Articolo_PuntoVendita_Movimenti, along with
' caption text for ten of its columns. No TableField_ID is declared; the first block runs from
' IDPV to TimeStampCol.
Namespace Sydadex.Base
Public Module ArtPuntoVenditaMovimentiConst

    Public Const TableName As String = "Articolo_PuntoVendita_Movimenti"
    Public Const ViewName As String = "viewArticolo_PuntoVendita_Movimenti"

    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_CodTipo As String = "CodTipo"
    Public Const TableField_Data As String = "Data"
    Public Const TableField_Quantita As String = "Quantita"
    Public Const TableField_QtaMisura As String = "QtaMisura"
    Public Const TableField_ValAcq As String = "ValAcq"
    Public Const TableField_ValVend As String = "ValVend"
    ''' <summary>
    ''' QuantitaOff, QtaMisuraOff and ValVendOff mirror Quantita, QtaMisura and ValVend with an Off
    ''' suffix. There is no ValAcqOff.
    ''' </summary>
    Public Const TableField_QuantitaOff As String = "QuantitaOff"
    Public Const TableField_QtaMisuraOff As String = "QtaMisuraOff"
    Public Const TableField_ValVendOff As String = "ValVendOff"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
    Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"

    Public Const TableField_DescrTipo As String = "DescrTipo"
    ''' <summary>
    ''' The constant is named SiglaUM, but its string is SiglaUMVend. A search on the constant name
    ''' will not find the column, and CaptionField_SiglaUM pairs with this value.
    ''' </summary>
    Public Const TableField_SiglaUM As String = "SiglaUMVend"
    Public Const TableField_InfoDocRif As String = "InfoDocRif"
    Public Const TableField_PrezzoAcq As String = "PrezzoAcq"
    Public Const TableField_PrezzoVendMedio As String = "PrezzoVendMedio"
    ''' <summary>
    ''' QtaUscita, QtaEntrata and their QtaMisura forms are listed with the later columns, not with
    ''' Quantita and QtaMisura in the first block.
    ''' </summary>
    Public Const TableField_QtaUscita As String = "QtaUscita"
    Public Const TableField_QtaMisuraUscita As String = "QtaMisuraUscita"
    Public Const TableField_QtaEntrata As String = "QtaEntrata"
    Public Const TableField_QtaMisuraEntrata As String = "QtaMisuraEntrata"

    Public Const CaptionField_DescrTipo As String = "Tipo"
    Public Const CaptionField_Data As String = "Data"
    ''' <summary>
    ''' The captions Quantità and Unità contain an accented letter, so the source file must be saved
    ''' in an encoding that keeps it.
    ''' </summary>
    Public Const CaptionField_Quantita As String = "Quantità"
    Public Const CaptionField_QtaMisura As String = "Quantità Misura"
    Public Const CaptionField_ValAcq As String = "Val. Acq."
    Public Const CaptionField_ValVend As String = "Val. Vend."
    Public Const CaptionField_SiglaUM As String = "Unità Misura"
    Public Const CaptionField_InfoDocRif As String = "Riferimenti Documento"
    Public Const CaptionField_PrezzoAcq As String = "Prezzo Acquisto"
    Public Const CaptionField_PrezzoVendMedio As String = "Prezzo Vend. Medio"


End Module
End Namespace
