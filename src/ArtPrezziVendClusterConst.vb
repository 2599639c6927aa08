' Holds the table, view and column name strings for Articolo_PrezzoVendCluster as constants, with
' no captions. The price columns repeat as five tiers of four names: PercMargine, PercRicarico,
' PrezzoVend and PrezzoVendIvato. Tier one has no suffix, and tiers two to five end in their
' digit.
Namespace Sydadex.Base
Public Module ArtPrezziVendClusterConst

    Public Const TableName As String = "Articolo_PrezzoVendCluster"
    Public Const ViewName As String = "viewArticolo_PrezzoVendCluster"

    Public Const TableField_ID As String = "IDArtPrezzoVendCluster"
    Public Const TableField_IDClusterPrezzi As String = "IDClusterPrezzi"
    Public Const TableField_FLDefault As String = "FLDefault"
    Public Const TableField_IDArt As String = "IDArt"
    Public Const TableField_DescrArt As String = "DescrArt"
    Public Const TableField_Descrizione As String = "Descrizione"
    ''' <summary>
    ''' PrezzoAcq, PrezzoAcqIvato and InfoPrezzoAcq appear once each rather than once per tier.
    ''' </summary>
    Public Const TableField_PrezzoAcq As String = "PrezzoAcq"
    Public Const TableField_PrezzoAcqIvato As String = "PrezzoAcqIvato"
    Public Const TableField_InfoPrezzoAcq As String = "InfoPrezzoAcq"
    Public Const TableField_PercMargine As String = "PercMargine"
    Public Const TableField_PercRicarico As String = "PercRicarico"
    Public Const TableField_PrezzoVend As String = "PrezzoVend"
    Public Const TableField_PrezzoVendIvato As String = "PrezzoVendIvato"
    ''' <summary>
    ''' PrezzoVendConsigliato comes with PrezzoVendConsigliatoData and
    ''' PrezzoVendConsigliatoCodApplicazione. Unlike the margin and price columns, none of these
    ''' three repeats with a digit suffix.
    ''' </summary>
    Public Const TableField_PrezzoVendConsigliato As String = "PrezzoVendConsigliato"
    Public Const TableField_PrezzoVendConsigliatoData As String = "PrezzoVendConsigliatoData"
    Public Const TableField_PrezzoVendConsigliatoCodApplicazione As String = "PrezzoVendConsigliatoCodApplicazione"
    ''' <summary>
    ''' Names follow the pattern of base name plus digit only from tier two upward. For example,
    ''' tier 2 margin is PercMargine2, but tier 1 is PercMargine, not PercMargine1, so a loop from 1
    ''' to 5 that appends the digit must treat the first tier separately.
    ''' </summary>
    Public Const TableField_PercMargine2 As String = "PercMargine2"
    Public Const TableField_PercRicarico2 As String = "PercRicarico2"
    Public Const TableField_PrezzoVend2 As String = "PrezzoVend2"
    Public Const TableField_PrezzoVendIvato2 As String = "PrezzoVendIvato2"
    Public Const TableField_PercMargine3 As String = "PercMargine3"
    Public Const TableField_PercRicarico3 As String = "PercRicarico3"
    Public Const TableField_PrezzoVend3 As String = "PrezzoVend3"
    Public Const TableField_PrezzoVendIvato3 As String = "PrezzoVendIvato3"
    Public Const TableField_PercMargine4 As String = "PercMargine4"
    Public Const TableField_PercRicarico4 As String = "PercRicarico4"
    Public Const TableField_PrezzoVend4 As String = "PrezzoVend4"
    Public Const TableField_PrezzoVendIvato4 As String = "PrezzoVendIvato4"
    Public Const TableField_PercMargine5 As String = "PercMargine5"
    Public Const TableField_PercRicarico5 As String = "PercRicarico5"
    Public Const TableField_PrezzoVend5 As String = "PrezzoVend5"
    Public Const TableField_PrezzoVendIvato5 As String = "PrezzoVendIvato5"
    Public Const TableField_CodStatoAssortimento As String = "CodStatoAssortimento"
    Public Const TableField_DataInserimento As String = "DataInserimento"
    Public Const TableField_DataModifica As String = "DataModifica"
    Public Const TableField_TimeStampCol As String = "TimeStampCol"

    Public Const TableField_CodStatoArt As String = "CodStatoArt"
    Public Const TableField_CodArt As String = "CodArt"
    Public Const TableField_Codice As String = "Codice"
    Public Const TableField_OfferteAttive As String = "OfferteAttive"
    ''' <summary>
    ''' AliquotaIVA and CodAliquotaIVA are separate column names, and both are listed apart from the
    ''' block that ends at TableField_TimeStampCol.
    ''' </summary>
    Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
    Public Const TableField_CodAliquotaIVA As String = "CodAliquotaIVA"

End Module
End Namespace
