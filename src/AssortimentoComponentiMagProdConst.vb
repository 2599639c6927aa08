' Declares column names and display captions with no TableName or ViewName, so this module adds
' only TableField_ and CaptionField_ constants to Sydadex.Base.
Namespace Sydadex.Base
Public Module AssortimentoComponentiMagProdConst


    Public Const TableField_IDCompDistintaBase As String = "IDCompDistintaBase"

    Public Const TableField_IDMagProd As String = "IDMagProd"
    Public Const TableField_IDUnitaMisura As String = "IDUnitaMisura"

    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_SiglaUM As String = "SiglaUM"

    Public Const TableField_QtaGiacenza As String = "QtaGiacenza"
    Public Const TableField_ValGiacenza As String = "ValGiacenza"

    Public Const TableField_NewQtaGiacenza As String = "NewQtaGiacenza"
    Public Const TableField_DiffQtaGiacenza As String = "DiffQtaGiacenza"

    ''' <summary>
    ''' Every TableField_ constant here except IDCompDistintaBase, IDMagProd and IDUnitaMisura has a
    ''' CaptionField_ constant with the same suffix.
    ''' </summary>
    Public Const CaptionField_Codice As String = "Codice"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_SiglaUM As String = "U.M."
    Public Const CaptionField_QtaGiacenza As String = "Q.tà Giacenza"
    Public Const CaptionField_ValGiacenza As String = "Val. Giacenza"
    Public Const CaptionField_NewQtaGiacenza As String = "Nuova Q.tà Giacenza"
    Public Const CaptionField_DiffQtaGiacenza As String = "Diff. Rettifica"

End Module
End Namespace
