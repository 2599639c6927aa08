' Holds the table, view and column name strings for Articolo_PuntoVendita_HoReCa, along with
' caption text for many of its columns. Blank lines split the column constants into blocks: the
' first runs from TableField_ID to TableField_TimeStampCol, and the later blocks add code and
' description columns. Each CaptionField constant shares its suffix with a TableField constant, so
' a caption can be matched to its column by swapping the prefix. The reverse does not hold,
' because the ID columns and several codes have no caption.
Namespace Sydadex.Base
Public Module ArtPVHoReCaConst

    Public Const TableName As String = "Articolo_PuntoVendita_HoReCa"
    Public Const ViewName As String = "viewArticolo_PuntoVendita_HoReCa"

    Public Const TableField_ID As String = "IDArtPVHoReCa"
    Public Const TableField_IDPV As String = "IDPV"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_FLAttivo As String = "FLAttivo"
    Public Const TableField_FLAbilitaGestGiacenze As String = "FLAbilitaGestGiacenze"
    ''' <summary>
    ''' FLTastoColoriPersonalizzati has no caption constant. The two colour columns beside it,
    ''' TastoColoreSfondo and TastoColoreCarattere, do have one.
    ''' </summary>
    Public Const TableField_FLTastoColoriPersonalizzati As String = "FLTastoColoriPersonalizzati"
    Public Const TableField_TastoColoreSfondo As String = "TastoColoreSfondo"
    Public Const TableField_TastoColoreCarattere As String = "TastoColoreCarattere"
    Public Const TableField_FLPreferitiBanco As String = "FLPreferitiBanco"
    Public Const TableField_FLPreferitiTavoli As String = "FLPreferitiTavoli"
    Public Const TableField_FLPreferitiPalmari As String = "FLPreferitiPalmari"
    Public Const TableField_IDHoReCaReparto As String = "IDHoReCaReparto"
    ''' <summary>
    ''' There are two centro prep columns, IDHoReCaCentroPrep and IDHoReCaCentroPrep2. Each has its
    ''' own Cod and Descr columns and its own caption pair below, so anything done for one has to be
    ''' repeated for the other.
    ''' </summary>
    Public Const TableField_IDHoReCaCentroPrep As String = "IDHoReCaCentroPrep"
    Public Const TableField_IDHoReCaCentroPrep2 As String = "IDHoReCaCentroPrep2"
    Public Const TableField_CodTipoCalcoloPrezzoArtCombinazione As String = "CodTipoCalcoloPrezzoArtCombinazione"
    Public Const TableField_MaxGustiArtCombinazione As String = "MaxGustiArtCombinazione"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_CodStatoArt As String = "CodStatoArt"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"

    Public Const TableField_HoReCaCodReparto As String = "HoReCaCodReparto"
    Public Const TableField_HoReCaDescrReparto As String = "HoReCaDescrReparto"
    Public Const TableField_HoReCaCodCentroPrep As String = "HoReCaCodCentroPrep"
    Public Const TableField_HoReCaDescrCentroPrep As String = "HoReCaDescrCentroPrep"
    Public Const TableField_HoReCaCodCentroPrep2 As String = "HoReCaCodCentroPrep2"
    Public Const TableField_HoReCaDescrCentroPrep2 As String = "HoReCaDescrCentroPrep2"

    ''' <summary>
    ''' Both the constant name and its string spell Decr rather than Descr. The column is therefore
    ''' addressed only as DecrTipoCalcoloPrezzoArtCombinazione, and its caption constant keeps the
    ''' same spelling.
    ''' </summary>
    Public Const TableField_DecrTipoCalcoloPrezzoArtCombinazione As String = "DecrTipoCalcoloPrezzoArtCombinazione"

    ''' <summary>
    ''' IDRepartoCassa spells out RepartoCassa, while CodRepCassa and DescrRepCassa use RepCassa, so
    ''' these three names cannot be built from one stem.
    ''' </summary>
    Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
    Public Const TableField_CodRepCassa As String = "CodRepCassa"
    Public Const TableField_DescrRepCassa As String = "DescrRepCassa"

    Public Const TableField_CodStatoAssortimento As String = "CodStatoAssortimento"

    Public Const CaptionField_CodPV As String = "Cod. P.V."
    Public Const CaptionField_DescrPV As String = "Descr. P.V."
    Public Const CaptionField_FLAttivo As String = "Attivo"
    Public Const CaptionField_FLAbilitaGestGiacenze As String = "Gest. Giacenze"
    Public Const CaptionField_FLPreferitiBanco As String = "Preferiti Banco"
    Public Const CaptionField_FLPreferitiTavoli As String = "Preferiti Tavoli"
    Public Const CaptionField_FLPreferitiPalmari As String = "Preferiti Palmari"
    Public Const CaptionField_HoReCaCodReparto As String = "Cod. Reparto"
    Public Const CaptionField_HoReCaDescrReparto As String = "Descr. Reparto"
    Public Const CaptionField_HoReCaCodCentroPrep As String = "Cod. Centro Prep."
    Public Const CaptionField_HoReCaDescrCentroPrep As String = "Descr. Centro Prep."
    Public Const CaptionField_HoReCaCodCentroPrep2 As String = "Cod. Centro Prep. 2"
    Public Const CaptionField_HoReCaDescrCentroPrep2 As String = "Descr. Centro Prep. 2"
    Public Const CaptionField_TastoColoreSfondo As String = "Colore Sfondo"
    Public Const CaptionField_TastoColoreCarattere As String = "Colore Carattere"
    Public Const CaptionField_DecrTipoCalcoloPrezzoArtCombinazione As String = "Calcolo Prezzo Combinazione"
    Public Const CaptionField_MaxGustiArtCombinazione As String = "Max Gusti Combinazione"

End Module
End Namespace
