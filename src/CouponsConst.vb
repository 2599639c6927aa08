' Names of the coupon table and its view, the columns for the emission and redemption settings,
' and the captions shown for them, all as compile-time string constants. Each TableField_ value is
' a column name spelled as the database spells it. The ones under the View heading are grouped
' with ViewName rather than TableName. Several modules in this namespace declare members with the
' same names, such as TableName and TableField_TimeStampCol, so code that imports the namespace
' must qualify each of them with the module name to avoid an ambiguity error.
Imports System.Data.SqlClient


Namespace Sydadex.Base

    ''' <summary>
    ''' Public Const values are copied into each assembly that compiles against them, so changing a
    ''' string here also means rebuilding those callers.
    ''' </summary>
    Public Module CouponsConst
        Public Const TableName As String = "Coupon"
        Public Const ViewName As String = "viewCoupon"

        ''' <summary>
        ''' The identifier column is named IDCoupon. The threshold and benefit value modules declare
        ''' this same text as their TableField_IDCoupon.
        ''' </summary>
        Public Const TableField_ID As String = "IDCoupon"
        Public Const TableField_Codice As String = "Codice"
        Public Const TableField_CodTipo As String = "CodTipo"
        Public Const TableField_CodStato As String = "CodStato"
        Public Const TableField_Descrizione As String = "Descrizione"
        Public Const TableField_DescrBreve As String = "DescrBreve"						' --- BTN
        Public Const TableField_IDPVAttivazione As String = "IDPVAttivazione"			' --- BTN
        Public Const TableField_CodOffertaCassa As String = "CodOffertaCassa"			' --- BTN

        ' --- DATI EMISSIONE
        Public Const TableField_Emissione_PrioritaCasse As String = "Emissione_PrioritaCasse"
        Public Const TableField_Emissione_GGValidita As String = "Emissione_GGValidita"
        Public Const TableField_Emissione_MaxScatti As String = "Emissione_MaxScatti"
        Public Const TableField_Emissione_MaxVal As String = "Emissione_MaxVal"
        Public Const TableField_Emissione_NumStampare As String = "Emissione_NumStampare"
        Public Const TableField_Emissione_FLAccorpaScatti As String = "Emissione_FLAccorpaScatti"
        Public Const TableField_Emissione_FLSoloPLUScontSubTot As String = "Emissione_FLSoloPLUScontSubTot"

        Public Const TableField_Emissione_FLAbilita As String = "Emissione_FLAbilita"

        Public Const TableField_Emissione_GGSettimana As String = "Emissione_GGSettimana"
        Public Const TableField_Emissione_DataInizio As String = "Emissione_DataInizio"
        Public Const TableField_Emissione_DataFine As String = "Emissione_DataFine"
        Public Const TableField_Emissione_OraInizio As String = "Emissione_OraInizio"
        Public Const TableField_Emissione_OraFine As String = "Emissione_OraFine"

        Public Const TableField_Emissione_NumArtScontrino As String = "Emissione_NumArtScontrino"

        ' --- FRANCHIGIE
        Public Const TableField_Emissione_FLEscludiArtConSconto As String = "Emissione_FLEscludiArtConSconto"
        Public Const TableField_Emissione_FLEscludiRepCassaConSconto As String = "Emissione_FLEscludiRepCassaConSconto"

        ' --- REDENZIONE
        ' --- SOGLIE REDENZIONE
        Public Const TableField_Redenzione_MaxScatti As String = "Redenzione_MaxScatti"
        Public Const TableField_Redenzione_MaxVal As String = "Redenzione_MaxVal"
        Public Const TableField_Redenzione_MinVal As String = "Redenzione_MinVal"
        Public Const TableField_Redenzione_FLSoloPLUScontSubTot As String = "Redenzione_FLSoloPLUScontSubTot"

        ' --- DISPONIBILITA'
        Public Const TableField_Redenzione_FLAbilita As String = "Redenzione_FLAbilita"

        Public Const TableField_Redenzione_GGSettimana As String = "Redenzione_GGSettimana"
        Public Const TableField_Redenzione_DataInizio As String = "Redenzione_DataInizio"
        Public Const TableField_Redenzione_DataFine As String = "Redenzione_DataFine"
        Public Const TableField_Redenzione_OraInizio As String = "Redenzione_OraInizio"
        Public Const TableField_Redenzione_OraFine As String = "Redenzione_OraFine"

        ''' <summary>
        ''' Redenzione_CodTipo is a different column from TableField_CodTipo, and in the view its
        ''' description is Redenzione_DescrTipo, not DescrTipo.
        ''' </summary>
        Public Const TableField_Redenzione_CodTipo As String = "Redenzione_CodTipo"
        Public Const TableField_Redenzione_CodRifContabCassa As String = "Redenzione_CodRifContabCassa"

        ' --- FRANCHIGIE
        Public Const TableField_Redenzione_FLEscludiArtConSconto As String = "Redenzione_FLEscludiArtConSconto"
        Public Const TableField_Redenzione_FLEscludiRepCassaConSconto As String = "Redenzione_FLEscludiRepCassaConSconto"

        ' --- BENEFICIO
        Public Const TableField_Beneficio_CodTipoImportoCalcolo As String = "Beneficio_CodTipoImportoCalcolo"
        Public Const TableField_Beneficio_CodTipoCalcolo As String = "Beneficio_CodTipoCalcolo"

        Public Const TableField_Nota As String = "Nota"

        Public Const TableField_TimeStampCol As String = "TimeStampCol"

        ' --- View
        Public Const TableField_DescrTipo As String = "DescrTipo"
        Public Const TableField_DescrStato As String = "DescrStato"

        Public Const TableField_Redenzione_DescrTipo As String = "Redenzione_DescrTipo"

        Public Const TableField_Beneficio_DescrTipoImportoCalcolo As String = "Beneficio_DescrTipoImportoCalcolo"
        Public Const TableField_Beneficio_DescrTipoCalcolo As String = "Beneficio_DescrTipoCalcolo"

        ' --- INFORMAZIONI
        Public Const CaptionField_Codice As String = "Codice"
        Public Const CaptionField_DescrTipo As String = "Tipo"
        Public Const CaptionField_DescrStato As String = "Stato"
        Public Const CaptionField_Descrizione As String = "Descrizione"
        Public Const CaptionField_FLAbilita As String = "Abilitato"
        ''' <summary>
        ''' This caption contains an accented character, so keep the source file's encoding when
        ''' editing.
        ''' </summary>
        Public Const CaptionField_GGValidita As String = "GG Validità"
        Public Const CaptionField_DataInizio As String = "Data Inizio"
        Public Const CaptionField_DataFine As String = "Data Fine"
        Public Const CaptionField_OraInizio As String = "Ora Inizio"
        Public Const CaptionField_OraFine As String = "Ora Fine"

        Public Const CaptionField_Beneficio_DescrTipoImportoCalcolo As String = "Tipo Importo"
        Public Const CaptionField_Beneficio_DescrTipoCalcolo As String = "Tipo Calcolo"

    End Module

End Namespace
