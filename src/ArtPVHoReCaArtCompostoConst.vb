' Names the Articolo_PuntoVendita_HoReCaArtComposto table, its view, its columns and two captions
' as constants.
Namespace Sydadex.Base
Public Module ArtPVHoReCaArtCompostoConst

    Public Const TableName As String = "Articolo_PuntoVendita_HoReCaArtComposto"
    Public Const ViewName As String = "viewArticolo_PuntoVendita_HoReCaArtComposto"

    ''' <summary>
    ''' Unlike ArtDiBaVendConst and several other modules, this one declares no TableField_ID; the
    ''' first columns listed are IDPV, IDArt and NumRiga.
    ''' </summary>
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_CodTipoEntitaAnag As String = "CodTipoEntitaAnag"
    Public Const TableField_IDEntitaAnag As String = "IDEntitaAnag"
    Public Const TableField_CodSottoMenu As String = "CodSottoMenu"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_DescrTipoEntitaAnag As String = "DescrTipoEntitaAnag"
    ''' <summary>
    ''' CodArtPadre and CodArt are two different columns, so code that reads an article code from a
    ''' row has to pick one of them.
    ''' </summary>
    Public Const TableField_CodArtPadre As String = "CodArtPadre"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_CodVariante As String = "CodVariante"
    Public Const TableField_CodPV As String = "CodPV"

    Public Const CaptionField_CodArt As String = "Cod. Art."
    Public Const CaptionField_DescrArt As String = "Descr. Art."

End Module
End Namespace
