' Names the OffertaPromo table, its view, its columns and caption texts as string constants. Its
' ID column string also appears as TableField_IDOffertaPromo in the BeneficiVal, RepartiCassa and
' SoglieSpesa modules. Captions are declared for most flag and limit columns, but not for every
' column.
Namespace Sydadex.Base
Public Module OffertaPromosConst

    Public Const TableName = "OffertaPromo"
    Public Const ViewName = "viewOffertaPromo"

    Public Const TableField_ID = "IDOffertaPromo"
    ''' <summary>
    ''' Same string as OfferteTestataConst.TableField_ID.
    ''' </summary>
    Public Const TableField_IDOffertaTestata = "IDOffertaTestata"
    Public Const TableField_IDCouponFidTemplate = "IDCouponFidTemplate"
    Public Const TableField_Ordine = "Ordine"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_CodTipoBeneficio = "CodTipoBeneficio"
    Public Const TableField_MaxScatti = "MaxScatti"
    Public Const TableField_MinVal = "MinVal"
    Public Const TableField_MaxVal = "MaxVal"
    Public Const TableField_FLSoloPLUScontabili = "FLSoloPLUScontabili"
    Public Const TableField_FLEscludiArtConSconto = "FLEscludiArtConSconto"
    Public Const TableField_FLEscludiRepCassaConSconto = "FLEscludiRepCassaConSconto"
    Public Const TableField_FLContingentata = "FLContingentata"
    Public Const TableField_QtaContingentata = "QtaContingentata"
    Public Const TableField_FLUsaSubTotaleNetto = "FLUsaSubTotaleNetto"
    ''' <summary>
    ''' No caption is declared for this flag, nor for CodTipoBeneficio, Ordine, IDCouponFidTemplate
    ''' or the ID columns, so label code must supply its own text for them.
    ''' </summary>
    Public Const TableField_FLCalcoloPuntiFineScontrino = "FLCalcoloPuntiFineScontrino"
    Public Const TableField_Nota = "Nota"
    Public Const TableField_TimeStampCol = "TimeStampCol"

    ' campi vista
    Public Const TableField_DescrTipoBeneficio = "DescrTipoBeneficio"
    Public Const TableField_DescrSogliaSpesa = "DescrSogliaSpesa"
    Public Const TableField_DescrBeneficioVal = "DescrBeneficioVal"

    ''' <summary>
    ''' Only this caption reuses its column string; the others are literal texts, so renaming a
    ''' column changes just this label.
    ''' </summary>
    Public Const CaptionField_Descrizione = TableField_Descrizione
    Public Const CaptionField_MaxScatti = "Max Scatti"
    Public Const CaptionField_MinVal = "Min Val."
    Public Const CaptionField_MaxVal = "Max Val."
    Public Const CaptionField_FLSoloPLUScontabili = "Solo PLU Scontabili"
    Public Const CaptionField_FLEscludiArtConSconto = "Escludi Art. con Sconto"
    Public Const CaptionField_FLEscludiRepCassaConSconto = "Escludi Rep. Cassa con Sconti"
    Public Const CaptionField_FLContingentata = "Contingentata"
    Public Const CaptionField_QtaContingentata = "Q.tà Contingentata"
    Public Const CaptionField_FLUsaSubTotaleNetto = "Usa SubTotale Netto"
    Public Const CaptionField_Nota = "Nota"

    ' campi vista
    Public Const CaptionField_DescrTipoBeneficio = "Beneficio"
    Public Const CaptionField_DescrSogliaSpesa = "Soglia Spesa"
    Public Const CaptionField_DescrBeneficioVal = "Val. Beneficio"

End Module
End Namespace
