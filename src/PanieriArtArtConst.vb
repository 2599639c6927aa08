' Names the PaniereArt_Articoli table, its view and its two link columns as string constants. The
' view adds IDs, codes and descriptions for RepartoCassa, Categoria, Classe and SottoClasse
' alongside CodArt and DescrArt.
Namespace Sydadex.Base
Public Module PanieriArtArtConst

    Public Const TableName = "PaniereArt_Articoli"
    Public Const ViewName = "viewPaniereArt_Articoli"

    Public Const TableField_IDArt = "IDArt"
    ''' <summary>
    ''' Same string as PanieriArtConst.TableField_ID; together with IDArt, these are the only table
    ''' columns named, and no TableField_ID or TimeStampCol is declared.
    ''' </summary>
    Public Const TableField_IDPaniereArt = "IDPaniereArt"

    ' campi vista

    Public Const TableField_IDRepartoCassa = "IDRepartoCassa"
    Public Const TableField_IDCategoria = "IDCategoria"
    Public Const TableField_IDClasse = "IDClasse"
    Public Const TableField_IDSottoClasse = "IDSottoClasse"
    Public Const TableField_CodArt = "CodArt"
    Public Const TableField_DescrArt = "DescrArt"
    Public Const TableField_CodRepartoCassa = "CodRepartoCassa"
    Public Const TableField_DescrRepartoCassa = "DescrRepartoCassa"
    Public Const TableField_CodCategoria = "CodCategoria"
    Public Const TableField_DescrCategoria = "DescrCategoria"
    Public Const TableField_CodClasse = "CodClasse"
    Public Const TableField_DescrClasse = "DescrClasse"
    Public Const TableField_CodSottoClasse = "CodSottoClasse"
    Public Const TableField_DescrSottoClasse = "DescrSottoClasse"


End Module
End Namespace
