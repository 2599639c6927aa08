' Names the viewOrdiniClienteEvasioneArticoli view, its columns and caption texts as string
' constants; no TableName is declared. Columns include values such as IDDocVendTestata, Numero,
' Data and the Cliente_ fields, and, from NumRiga on, values for one row with article,
' classification IDs and quantities. Quantities come in three parallel pairs: Quantita/QtaMisura,
' QuantitaEvasa/QtaMisuraEvasa and QuantitaEvadere/QtaMisuraEvadere.
Namespace Sydadex.Base
Public Module OrdiniClienteEvasioneArtConst

    ' Nome tabella
    Public Const ViewName = "viewOrdiniClienteEvasioneArticoli"

    ' Nome colonne
    Public Const TableField_FLOrdineEComm = "FLOrdineEComm"
    ''' <summary>
    ''' IDPV and IDPVRitiro are separate columns; the view also supplies CodPVRitiro and
    ''' DescrPVRitiro for the second.
    ''' </summary>
    Public Const TableField_IDPV = "IDPV"
    Public Const TableField_IDPVRitiro = "IDPVRitiro"
    Public Const TableField_CodClienteFatt = "CodClienteFatt"
    Public Const TableField_Cliente_Nominativo = "Cliente_Nominativo"
    Public Const TableField_Cliente_Telefono = "Cliente_Telefono"
    Public Const TableField_Cliente_CAP = "Cliente_CAP"
    Public Const TableField_Cliente_Citta = "Cliente_Citta"
    Public Const TableField_Cliente_IndirizzoEMail = "Cliente_IndirizzoEMail"
    Public Const TableField_IDDocVendTestata = "IDDocVendTestata"
    Public Const TableField_Numero = "Numero"
    Public Const TableField_Data = "Data"
    Public Const TableField_DataConsegna = "DataConsegna"
    Public Const TableField_CodPVRitiro = "CodPVRitiro"
    Public Const TableField_DescrPVRitiro = "DescrPVRitiro"
    Public Const TableField_Imponibile = "Imponibile"
    Public Const TableField_Imposta = "Imposta"
    Public Const TableField_Acconto = "Acconto"
    Public Const TableField_NumRiga = "NumRiga"
    Public Const TableField_IDArt = "IDArt"
    Public Const TableField_CodArt = "CodArt"
    Public Const TableField_Descrizione = "Descrizione"
    Public Const TableField_IDRepartoCassa = "IDRepartoCassa"
    Public Const TableField_IDCategoria = "IDCategoria"
    Public Const TableField_IDClasse = "IDClasse"
    Public Const TableField_IDSottoClasse = "IDSottoClasse"
    Public Const TableField_IDProduttore = "IDProduttore"
    Public Const TableField_IDGruppoArt = "IDGruppoArt"
    Public Const TableField_SiglaUnitaMisura = "SiglaUnitaMisura"
    Public Const TableField_Quantita = "Quantita"
    Public Const TableField_QtaMisura = "QtaMisura"
    Public Const TableField_QuantitaEvasa = "QuantitaEvasa"
    Public Const TableField_QtaMisuraEvasa = "QtaMisuraEvasa"
    Public Const TableField_QuantitaEvadere = "QuantitaEvadere"
    Public Const TableField_QtaMisuraEvadere = "QtaMisuraEvadere"
    Public Const TableField_FLEvaso = "FLEvaso"
    Public Const TableField_NumTagliandi = "NumTagliandi"
    Public Const TableField_FLArtMovMisuraCorpo = "FLArtMovMisuraCorpo"
    Public Const TableField_CodTipoVendArt = "CodTipoVendArt"
    Public Const TableField_Nota = "Nota"

    ' Caption dei campi/colonne
    Public Const CaptionField_CodClienteFatt = "Codice"
    Public Const CaptionField_Cliente_Nominativo = "Nominativo"
    Public Const CaptionField_Numero = "Numero"
    Public Const CaptionField_Data = "Data"
    Public Const CaptionField_DataConsegna = "Consegna"
    Public Const CaptionField_CodArt = "Codice"
    Public Const CaptionField_Descrizione = "Descrizione"
    Public Const CaptionField_SiglaUnitaMisura = "U.M."
    Public Const CaptionField_Quantita = "Quantità"
    Public Const CaptionField_QtaMisura = "Q.tà Misura"
    Public Const CaptionField_QuantitaEvasa = "Quantità"
    Public Const CaptionField_QtaMisuraEvasa = "Q.tà Misura"
    Public Const CaptionField_QuantitaEvadere = "Quantità"
    Public Const CaptionField_QtaMisuraEvadere = "Q.tà Misura"
    Public Const CaptionField_FLEvaso = "Evaso"
    Public Const CaptionField_NumTagliandi = "Tagliandi"
    ''' <summary>
    ''' No caption is declared for the Cliente_ contact columns, Imponibile, Imposta, Acconto, the
    ''' PV columns or any ID column.
    ''' </summary>
    Public Const CaptionField_Nota = "Nota"

End Module
End Namespace
