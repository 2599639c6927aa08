' Declares the table, view and column-name strings for Fornitore_PuntoVendita_Articoli, with no
' caption constants.
Namespace Sydadex.Base
Public Module ArticoliFornPVConst

    ' "Fornitore_PuntoVendita_Articoli"
    Public Const TableName As String = "Fornitore_PuntoVendita_Articoli"
    ' "viewFornitore_PuntoVendita_Articoli"
    Public Const ViewName As String = "viewFornitore_PuntoVendita_Articoli"

    ' "IDArtFornPV"
    Public Const TableField_ID As String = "IDArtFornPV"
    Public Const TableField_IDPV As String = "IDPV"
    ''' <summary>
    ''' Same text as ArticoliFornConst.TableField_ID. IDArt and IDFornitore below likewise repeat
    ''' the text of ArticoliConst.TableField_ID and ArticoliFornConst.TableField_IDFornitore, each
    ''' as its own constant.
    ''' </summary>
    Public Const TableField_IDArtForn As String = "IDArtForn"
    Public Const TableField_FLOrdinabile As String = "FLOrdinabile"
    Public Const TableField_DataNPO As String = "DataNPO"
    Public Const TableField_IDDepositoForn As String = "IDDepositoForn"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_IDFornitore As String = "IDFornitore"
    Public Const TableField_DataNPOTesto As String = "DataNPOTesto"

    ''' <summary>
    ''' This block adds Cod and Descr names for DepositoForn, PV, Art and Forn. It also adds
    ''' ArtFornDataInserimento, whose text differs from
    ''' ArticoliFornConst.TableField_DataInserimento.
    ''' </summary>
    Public Const TableField_CodDepositoForn As String = "CodDepositoForn"
    Public Const TableField_DescrDepositoForn As String = "DescrDepositoForn"
    Public Const TableField_CodPV As String = "CodPV"
    Public Const TableField_DescrPV As String = "DescrPV"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_CodArtForn As String = "CodArtForn"
    Public Const TableField_FLAttivo As String = "FLAttivo"
    Public Const TableField_ArtFornDataInserimento As String = "ArtFornDataInserimento"
    Public Const TableField_CodForn As String = "CodForn"
    Public Const TableField_DescrForn As String = "DescrForn"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

End Module
End Namespace
