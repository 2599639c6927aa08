' Names the HoReCa_Reparto table, its view, their columns and the grid captions as string
' constants. Table rows refer by ID to a point of sale, a till department and two VAT rates, one
' for vendita and one for mescita. The view adds the codes and descriptions for those IDs, plus a
' FLTabacchi field that has no table counterpart.
Namespace Sydadex.Base
Public Module HoReCaRepartiConst

    Public Const TableName As String = "HoReCa_Reparto"
    Public Const ViewName As String = "viewHoReCa_Reparto"

    Public Const TableField_ID As String = "IDHoReCaReparto"
    Public Const TableField_IDPV As String = "IDPV"
    ''' <summary>
    ''' IDRepartoCassa pairs with the view fields CodRepCassa and DescrRepCassa, whose names shorten
    ''' Reparto to Rep.
    ''' </summary>
    Public Const TableField_IDRepartoCassa As String = "IDRepartoCassa"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_FLLotterie As String = "FLLotterie"
    Public Const TableField_FLBanco As String = "FLBanco"
    Public Const TableField_FLTavoli As String = "FLTavoli"
    ''' <summary>
    ''' The three numbered profile columns run from 1 to 3. A fourth profile would need a new
    ''' constant here and a column of that name.
    ''' </summary>
    Public Const TableField_FLProfiloTerm1 As String = "FLProfiloTerm1"
    Public Const TableField_FLProfiloTerm2 As String = "FLProfiloTerm2"
    Public Const TableField_FLProfiloTerm3 As String = "FLProfiloTerm3"
    ''' <summary>
    ''' There are two separate VAT rate IDs, and each has its own code and rate pair among the view
    ''' fields below.
    ''' </summary>
    Public Const TableField_IDAliquotaIVAVendita As String = "IDAliquotaIVAVendita"
    Public Const TableField_IDAliquotaIVAMescita As String = "IDAliquotaIVAMescita"
    ''' <summary>
    ''' The Tasto group, from TastoCodDimensione through TastoFontFLGrassetto, is named for the
    ''' button settings: a size code, background and text colours, and font choice, size and bold
    ''' flag.
    ''' </summary>
    Public Const TableField_TastoCodDimensione As String = "TastoCodDimensione"
    Public Const TableField_TastoColoreSfondo As String = "TastoColoreSfondo"
    Public Const TableField_TastoColoreCarattere As String = "TastoColoreCarattere"
    Public Const TableField_TastoFontFLPredefinito As String = "TastoFontFLPredefinito"
    Public Const TableField_TastoFontSize As String = "TastoFontSize"
    Public Const TableField_TastoFontName As String = "TastoFontName"
    Public Const TableField_TastoFontFLGrassetto As String = "TastoFontFLGrassetto"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' ULTERIORI CAMPI VIEW
    Public Const TableField_CodAliquotaIVAVendita As String = "CodAliquotaIVAVendita"
    Public Const TableField_AliquotaIVAVendita As String = "AliquotaIVAVendita"
    Public Const TableField_CodAliquotaIVAMescita As String = "CodAliquotaIVAMescita"
    Public Const TableField_AliquotaIVAMescita As String = "AliquotaIVAMescita"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_CodRepCassa As String = "CodRepCassa"
    Public Const TableField_DescrRepCassa As String = "DescrRepCassa"
    ''' <summary>
    ''' FLTabacchi is listed only among the view fields, with no table column constant above.
    ''' </summary>
    Public Const TableField_FLTabacchi As String = "FLTabacchi"

    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"

    Public Const CaptionField_CodPV As String = "Codice P.V."
    Public Const CaptionField_DescrPV As String = "Descr. P.V."

    ''' <summary>
    ''' Till department captions spell out Rep. Cassa, while the column names above use RepCassa.
    ''' </summary>
    Public Const CaptionField_CodRepCassa As String = "Codice Rep. Cassa"
    Public Const CaptionField_DescrRepCassa As String = "Descr. Rep. Cassa"

End Module
End Namespace
