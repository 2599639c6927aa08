' Names the table, view, columns and Italian captions for the lines of an invoice: item codes,
' description, quantity, period, unit price, surcharges, discounts, VAT rate and total. No
' TableField_ID is declared, so IDFatturaPA together with NumRiga are the columns this module
' offers to tell one line from another. As in the other modules here, these Public Const strings
' are compiled into callers, so any change needs them rebuilt.
Namespace Sydadex.Base
Public Module FatturaPA_RigheConst
    Public Const TableName As String = "FatturaPA_Riga"
    Public Const ViewName As String = "viewFatturaPA_Riga"

    ''' <summary>
    ''' Same string as FatturePAConst.TableField_ID, linking each line to its invoice header by
    ''' column name.
    ''' </summary>
    Public Const TableField_IDFatturaPA As String = "IDFatturaPA"
    Public Const TableField_NumRiga As String = "NumRiga"
    Public Const TableField_CodiceArt As String = "CodiceArt"
    Public Const TableField_CodiceEAN As String = "CodiceEAN"
    Public Const TableField_Descrizione As String = "Descrizione"
    Public Const TableField_Quantita As String = "Quantita"
    Public Const TableField_UnitaMisura As String = "UnitaMisura"
    Public Const TableField_DataInizioPeriodo As String = "DataInizioPeriodo"
    Public Const TableField_DataFinePeriodo As String = "DataFinePeriodo"
    Public Const TableField_PrezzoUnitario As String = "PrezzoUnitario"
    ''' <summary>
    ''' Surcharge and discount each come as a value column and a percentage column, told apart by
    ''' the Val and Perc suffixes.
    ''' </summary>
    Public Const TableField_MaggiorazioneVal As String = "MaggiorazioneVal"
    Public Const TableField_MaggiorazionePerc As String = "MaggiorazionePerc"
    Public Const TableField_ScontoVal As String = "ScontoVal"
    Public Const TableField_ScontoPerc As String = "ScontoPerc"
    Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
    Public Const TableField_PrezzoTotale As String = "PrezzoTotale"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    ''' <summary>
    ''' Imponibile and Imposta are declared after TimeStampCol, apart from the other columns, and
    ''' their captions are the last two constants.
    ''' </summary>
    Public Const TableField_Imponibile As String = "Imponibile"
    Public Const TableField_Imposta As String = "Imposta"

    Public Const CaptionField_CodiceArt As String = "Codice Art."
    Public Const CaptionField_CodiceEAN As String = "Codice EAN"
    Public Const CaptionField_Descrizione As String = "Descrizione"
    Public Const CaptionField_Quantita As String = "Quantità"
    Public Const CaptionField_UnitaMisura As String = "Unità Misura"
    Public Const CaptionField_DataInizioPeriodo As String = "Data Inizio Periodo"
    Public Const CaptionField_DataFinePeriodo As String = "Data Fine Periodo"
    Public Const CaptionField_PrezzoUnitario As String = "Prezzo Unitario"
    Public Const CaptionField_MaggiorazioneVal As String = "Maggiorazione Val."
    Public Const CaptionField_MaggiorazionePerc As String = "Maggiorazione %"
    Public Const CaptionField_ScontoVal As String = "Sconto Val."
    Public Const CaptionField_ScontoPerc As String = "Sconto %"
    Public Const CaptionField_AliquotaIVA As String = "Aliquota I.V.A."
    ''' <summary>
    ''' The caption text equals CaptionField_Imponibile, so PrezzoTotale and Imponibile show the
    ''' same header when both are displayed.
    ''' </summary>
    Public Const CaptionField_PrezzoTotale As String = "Imponibile"

    Public Const CaptionField_Imponibile As String = "Imponibile"
    Public Const CaptionField_Imposta As String = "Imposta"
End Module
End Namespace
