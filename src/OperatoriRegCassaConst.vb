' Names the RegistratoreCassa_Operatore table, its view, its columns and caption texts as string
' constants. Besides the identity columns and Password, there are two code columns and Max/Min
' pairs named Prelievo, Versamento and Reso. Its view column DescrPV is captioned "Punto Vendita"
' here but "Descr.PV" in OperatoriProdConst.
Namespace Sydadex.Base
Public Module OperatoriRegCassaConst

    Public Const TableName = "RegistratoreCassa_Operatore"
    Public Const ViewName = "viewRegistratoreCassa_Operatore"

    Public Const TableField_ID = "IDOperatoreRegCassa"
    Public Const TableField_IDPV = "IDPV"
    Public Const TableField_Codice = "Codice"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_FLAbilitato = "FLAbilitato"
    Public Const TableField_Password = "Password"
    Public Const TableField_CodAbilitazioni = "CodAbilitazioni"
    Public Const TableField_CodRapporti = "CodRapporti"
    ''' <summary>
    ''' Each limit is a Max/Min pair with a shared prefix; none of these six columns has a caption
    ''' constant.
    ''' </summary>
    Public Const TableField_PrelievoMax = "PrelievoMax"
    Public Const TableField_PrelievoMin = "PrelievoMin"
    Public Const TableField_VersamentoMax = "VersamentoMax"
    Public Const TableField_VersamentoMin = "VersamentoMin"
    Public Const TableField_ResoMax = "ResoMax"
    Public Const TableField_ResoMin = "ResoMin"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi di vista
    Public Const TableField_DescrPV = "DescrPV"

    Public Const CaptionField_Codice = TableField_Codice
    Public Const CaptionField_Descrizione = TableField_Descrizione
    ''' <summary>
    ''' Only Codice, Descrizione, FLAbilitato and the view's DescrPV have captions.
    ''' </summary>
    Public Const CaptionField_FLAbilitato = "Abilitato"

    ' campi di vista
    Public Const CaptionField_DescrPV = "Punto Vendita"

End Module
End Namespace
