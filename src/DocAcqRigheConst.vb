' Names of the purchase document line table and its view, their columns, and the captions for the
' lot fields, as compile-time string constants. A line carries IDDocAcqTestata, the same text as
' DocAcqTestateConst.TableField_ID, together with a NumRiga. Columns after the VIEW heading are
' grouped with ViewName: line amounts, descriptions, last-purchase history, stock quantities and
' lot details. A line can point back at a line of another purchase document through
' IDDocAcqTestataRif and NumRigaRif.
Imports System.Data.SqlClient


Namespace Sydadex.Base

	''' <summary>
	''' TableName, ViewName, NumRiga and many other member names recur in the other modules of this
	''' namespace, so references must be written as DocAcqRigheConst.Name.
	''' </summary>
	Public Module DocAcqRigheConst
		Public Const TableName As String = "DocAcqRighe"
		Public Const ViewName As String = "viewDocAcqRighe"

		Public Const TableField_IDDocAcqTestata As String = "IDDocAcqTestata"
		Public Const TableField_NumRiga As String = "NumRiga"
		Public Const TableField_CodTipo As String = "CodTipo"
		Public Const TableField_IDArt As String = "IDArt"
		Public Const TableField_IDLotto As String = "IDLotto"					' --- Valorizzato SOLO quando la spesa in esame NON è stata fatta su un deposito predefinito
		Public Const TableField_IDFornitore As String = "IDFornitore"
		Public Const TableField_IDDeposito As String = "IDDeposito" ' --- il deposito su cui ho eseguito l'acquisto per gestire gli acquisti diretti sui depositi
		Public Const TableField_CodArt As String = "CodArt" '--- codice articolo del punto vendita /gruppo
		Public Const TableField_CodArtForn As String = "CodArtForn"
		Public Const TableField_CodArtFornCeDi As String = "CodArtFornCeDi"
		Public Const TableField_CodVendita As String = "CodVendita" '--- Codice completo alfanumerico di un articolo
		Public Const TableField_CodLetturaTerm As String = "CodLetturaTerm" '--- Codice alfanumerico di piccole dimensione letti alla cassa
		Public Const TableField_QtaConf As String = "QtaConf"
		Public Const TableField_Descrizione As String = "Descrizione"
		Public Const TableField_DescrArtForn As String = "DescrArtForn"
		Public Const TableField_DescrArt As String = "DescrArt"

		Public Const TableField_IDUnitaMisura As String = "IDUnitaMisura"
		Public Const TableField_PezziCartone As String = "PezziCartone"
		Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
		Public Const TableField_CodStatoArt As String = "CodStatoArt"
		Public Const TableField_FLOrdinabile As String = "FLOrdinabile"
		Public Const TableField_CodTipoListino As String = "CodTipoListino"
		''' <summary>
		''' Cost adjustments come as paired Val and Perc columns for both the surcharge and the
		''' discount, next to ScontoMerce and the net cost column CostoNettoSconti.
		''' </summary>
		Public Const TableField_CostoNettoSconti As String = "CostoNettoSconti"
		Public Const TableField_CostoAggVal As String = "CostoAggVal"
		Public Const TableField_CostoAggPerc As String = "CostoAggPerc"
		Public Const TableField_ScontoVal As String = "ScontoVal"
		Public Const TableField_ScontoPerc As String = "ScontoPerc"
		Public Const TableField_ScontoMerce As String = "ScontoMerce"
		Public Const TableField_Costo As String = "Costo"
		''' <summary>
		''' The purchase unit of measure is stored apart from IDUnitaMisura. The view gives the
		''' abbreviation of each one as SiglaUnitaMisuraAcq and SiglaUnitaMisura.
		''' </summary>
		Public Const TableField_IDUnitaMisuraAcq As String = "IDUnitaMisuraAcq"
		Public Const TableField_Quantita As String = "Quantita"
		Public Const TableField_QtaMisura As String = "QtaMisura"

		Public Const TableField_FLEsportato As String = "FLEsportato"
		Public Const TableField_Nota As String = "Nota"
		Public Const TableField_InfoExport As String = "InfoExport"

		' --- ORDINI
		Public Const TableField_FLOrdDeposito As String = "FLOrdDeposito"
		Public Const TableField_CodOmaggio As String = "CodOmaggio"

		' --- DOC RIF
		Public Const TableField_IDDocAcqTestataRif As String = "IDDocAcqTestataRif"
		Public Const TableField_NumRigaRif As String = "NumRigaRif"
		Public Const TableField_IDsPrzListinoOrdineMF As String = "IDsPrzListinoOrdineMF"

		Public Const TableField_TimeStampCol As String = "TimeStampCol"

		' --- VIEW
		Public Const TableField_ImportoRiga As String = "ImportoRiga"
		Public Const TableField_ImpostaRiga As String = "ImpostaRiga"
		Public Const TableField_TotaleRiga As String = "TotaleRiga"
		Public Const TableField_SiglaUnitaMisura As String = "SiglaUnitaMisura"
		Public Const TableField_SiglaUnitaMisuraAcq As String = "SiglaUnitaMisuraAcq"
		Public Const TableField_UnitaMisuraAcqFLImballo As String = "UnitaMisuraAcqFLImballo"
		Public Const TableField_SelectionColumn As String = "SelectionCollumn"

		''' <summary>
		''' Two type codes coexist. TableField_CodTipo is the table's own column, while
		''' CodTipoVendArt is grouped with the view.
		''' </summary>
		Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
		Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"

		Public Const TableField_CodForn As String = "CodForn"
		Public Const TableField_DescrForn As String = "DescrForn"

		' --- Storico ultimo acquisto
		Public Const TableField_DataUltimoAcq As String = "DataUltimoAcq"
		Public Const TableField_QtaUltimoAcq As String = "QtaUltimoAcq"
		Public Const TableField_ValUltimoAcq As String = "ValUltimoAcq"
		Public Const TableField_CostoUnitarioUltimoAcq As String = "CostoUnitarioUltimoAcq"
		Public Const TableField_CodFornUltimoAcq As String = "CodFornUltimoAcq"
		Public Const TableField_DescrFornUltimoAcq As String = "DescrFornUltimoAcq"

		''' <summary>
		''' Each of these classification codes has a matching Descr column a few lines further down.
		''' </summary>
		Public Const TableField_CodRepartoCassa As String = "CodRepartoCassa"
		Public Const TableField_CodCategoria As String = "CodCategoria"
		Public Const TableField_CodClasse As String = "CodClasse"
		Public Const TableField_CodSottoClasse As String = "CodSottoClasse"
		Public Const TableField_CodProduttore As String = "CodProduttore"

		Public Const TableField_DescrCategoria As String = "DescrCategoria"
		Public Const TableField_DescrClasse As String = "DescrClasse"
		Public Const TableField_DescrSottoClasse As String = "DescrSottoClasse"
		Public Const TableField_DescrRepartoCassa As String = "DescrRepartoCassa"
		Public Const TableField_DescrProduttore As String = "DescrProduttore"

		' --- Giacenze
		Public Const TableField_QtaGiacenza As String = "QtaGiacenza"
		Public Const TableField_QtaMisuraGiacenza As String = "QtaMisuraGiacenza"
		Public Const TableField_QtaGiacenzaDepositi As String = "QtaGiacenzaDepositi"
		Public Const TableField_QtaMisuraGiacenzaDepositi As String = "QtaMisuraGiacenzaDepositi"

		''' <summary>
		''' There are three separate label print flags, for the shelf, the product and the lot; only
		''' the lot flag has its own caption below.
		''' </summary>
		Public Const TableField_FLStampaEtichettaScaffale As String = "FLStampaEtichettaScaffale"
		Public Const TableField_FLStampaEtichettaProdotto As String = "FLStampaEtichettaProdotto"
		Public Const TableField_FLStampaEtichettaLotto As String = "FLStampaEtichettaLotto"

		Public Const TableField_FLEvidenziaDocAcq As String = "FLEvidenziaDocAcq"

		Public Const TableField_CostoNettoScontiIvato As String = "CostoNettoScontiIvato"

		' --- DOC RIF
		Public Const TableField_DocAcqRifCodForn As String = "DocAcqRifCodForn"
		Public Const TableField_DocAcqRifCodTipo As String = "DocAcqRifCodTipo"
		Public Const TableField_DocAcqRifNumero As String = "DocAcqRifNumero"
		Public Const TableField_DocAcqRifData As String = "DocAcqRifData"

		' --- TEST TARIFFE CONCORRENZA
		Public Const TableField_NumRigaListino As String = "NumRigaListino"						'--- Valorizzato solamente con la chiamata sp_ArtListinoConcorrenzaNew (Numero riga del fornitore con cui ho comprato al prezzo minimo)
		''' <summary>
		''' CostoUnitarioNettoSconti is a separate column from both CostoNettoSconti and
		''' CostoNettoScontiIvato.
		''' </summary>
		Public Const TableField_CostoUnitarioNettoSconti As String = "CostoUnitarioNettoSconti"
		' --- TEST TARIFFE CONCORRENZA

		'---------------------------------------------
		Public Const TableField_Lotto As String = "Lotto"
		Public Const TableField_CodTipoLotto As String = "CodTipoLotto"
		Public Const TableField_FLConservazioneATMLotto As String = "FLConservazioneATMLotto"
		Public Const TableField_DataScadenzaLotto As String = "DataScadenzaLotto"
		Public Const TableField_CodBilanciaLotto As String = "CodBilanciaLotto"
		Public Const CaptionField_Lotto As String = "Lotto"
		Public Const CaptionField_CodTipoLotto As String = "Tipo Lotto"
		''' <summary>
		''' This caption is an abbreviation and is shown as it stands; the column it labels is
		''' FLConservazioneATMLotto.
		''' </summary>
		Public Const CaptionField_FLConservazioneATMLotto As String = "A.T.M."
		Public Const CaptionField_DataScadenzaLotto As String = "Data Scadenza Lotto"
		Public Const CaptionField_CodBilanciaLotto As String = "Cod. Bilancia Lotto"
		Public Const CaptionField_FLStampaEtichettaLotto As String = "Etichetta Lotto"
		Public Const TableField_Confezione As String = "Confezione"
	End Module

End Namespace
