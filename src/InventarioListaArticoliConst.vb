' Names the Inventario_Lista_Articoli table, its view, their columns and the captions. Each row is
' one article line of an inventory list, linked by IDListaInv, the ID column name of
' InventarioListeConst, and by IDArt. It holds a line number, till and terminal codes, pack data,
' VAT rate, quantity and prices. The view adds article, unit, department, category, class and
' subclass codes and texts, IDInventario, the article state, a line total and a pack text.
Namespace Sydadex.Base
Public Module InventarioListaArticoliConst

    Public Const TableName As String = "Inventario_Lista_Articoli"
    Public Const ViewName As String = "viewInventario_Lista_Articoli"

    Public Const TableField_ID As String = "IDArtListaInv"
    ''' <summary>
    ''' A table row reaches its inventory only through the list, and IDInventario appears here only
    ''' among the view fields.
    ''' </summary>
    Public Const TableField_IDListaInv As String = "IDListaInv"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_CodCassa As String = "CodCassa"
    Public Const TableField_CodLetturaTerm As String = "CodLetturaTerm"
    Public Const TableField_QtaConf As String = "QtaConf"
    Public Const TableField_IDUnitaMisuraConf As String = "IDUnitaMisuraConf"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
    Public Const TableField_Quantita As String = "Quantita"
    Public Const TableField_PrezzoAcq As String = "PrezzoAcq"
    ''' <summary>
    ''' Each line carries two prices, PrezzoAcq and PrezzoVendIvato, and the second is captioned as
    ''' including VAT.
    ''' </summary>
    Public Const TableField_PrezzoVendIvato As String = "PrezzoVendIvato"
    Public Const TableField_Nota As String = "Nota"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ' CAMPI AGGIUNTIVI COME DALLA VIEW
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_CodStatoArt As String = "CodStatoArt"
    Public Const TableField_SiglaUnitaMisuraConf As String = "SiglaUnitaMisuraConf"
    Public Const TableField_CodRepartoCassa As String = "CodRepartoCassa"
    Public Const TableField_DescrRepartoCassa As String = "DescrRepartoCassa"
    Public Const TableField_DescrCategoria As String = "DescrCategoria"
    Public Const TableField_CodCategoria As String = "CodCategoria"
    Public Const TableField_DescrClasse As String = "DescrClasse"
    Public Const TableField_CodClasse As String = "CodClasse"
    Public Const TableField_DescrSottoClasse As String = "DescrSottoClasse"
    Public Const TableField_CodSottoClasse As String = "CodSottoClasse"
    Public Const TableField_IDInventario As String = "IDInventario"
    Public Const TableField_DescrStatoArt As String = "DescrStatoArt"
    ''' <summary>
    ''' ImportoRiga is captioned Totale. The table column constants include Quantita and the two
    ''' prices but no line total.
    ''' </summary>
    Public Const TableField_ImportoRiga As String = "ImportoRiga"
    Public Const TableField_Confezione As String = "Confezione"

    ' CAPTIONS
    Public Const CaptionField_CodArt As String = "Cod. Art."
    Public Const CaptionField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' This caption is named DescrStato, while the view field is DescrStatoArt, so pair them by
    ''' meaning and not by name.
    ''' </summary>
    Public Const CaptionField_DescrStato As String = "Stato"
    Public Const CaptionField_CodCassa As String = "Codice Cassa"
    Public Const CaptionField_CodLetturaTerm As String = "Cod. Lettura Terminale"
    Public Const CaptionField_QtaConf As String = "Q.tà Conf."
    ''' <summary>
    ''' The captions below come in code and description pairs for department, category, class and
    ''' subclass.
    ''' </summary>
    Public Const CaptionField_SiglaUnitaMisuraConf As String = "Unita Misura Conf."
    Public Const CaptionField_CodRepartoCassa As String = "Codice Reparto"
    Public Const CaptionField_DescrRepartoCassa As String = "Reparto"
    Public Const CaptionField_DescrCategoria As String = "Categoria"
    Public Const CaptionField_CodCategoria As String = "Codice Categoria"
    Public Const CaptionField_DescrClasse As String = "Classe"
    Public Const CaptionField_CodClasse As String = "Codice Classe"
    Public Const CaptionField_DescrSottoClasse As String = "Sotto Classe"
    Public Const CaptionField_CodSottoClasse As String = "Codice Sotto Classe"
    Public Const CaptionField_Quantita As String = "Quantità"
    Public Const CaptionField_PrezzoAcq As String = "Prezzo Acq."
    Public Const CaptionField_PrezzoVendIvato As String = "Prezzo Vend. Ivato"
    Public Const CaptionField_ImportoRiga As String = "Totale"
    Public Const CaptionField_Confezione As String = "Confezione"


End Module
End Namespace
