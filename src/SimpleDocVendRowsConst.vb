Namespace Sydadex.Base

	''' <summary>
	''' Classe utile a definire le costanti del Modulo SimpleDocVendRows (Righe Documenti di Vendita Semplificati)
	''' </summary>
	Public Module SimpleDocVendRowsConst

#Region "Table"
		''' <summary>
		''' Nome del Modulo (doppio, uguale a quello della Tabella e della Vista)
		''' </summary>
		Public Const TableName As String = "DocVendRows"
#End Region

#Region "Table Fields"
		''' <summary>
		''' Campo "Numero Riga" nella tabella / vista ("NumRiga") %%Mapped%%
		''' </summary>
		Public Const TableField_NumRiga As String = "NumRiga"
		''' <summary>
		''' Campo "Codice Tipo Riga" nella tabella / vista ("CodTipo") %%Mapped%%
		''' </summary>
		Public Const TableField_CodTipo As String = "CodTipo"
		''' <summary>
		''' Campo "Flag Valida" nella tabella / vista ("FLValida") %%Mapped%%
		''' </summary>
		Public Const TableField_FLValida As String = "FLValida"
		''' <summary>
		''' Campo "ID Articolo" nella tabella / vista ("IDArt") %%Mapped%%
		''' </summary>
		Public Const TableField_IDArt As String = "IDArt"
		''' <summary>
		''' Campo "Codice Articolo" nella tabella / vista ("CodArt")
		''' </summary>
		Public Const TableField_CodArt As String = "CodArt"
		''' <summary>
		''' Campo "Codice Articolo Cassa" nella tabella / vista ("CodArtCassa")
		''' </summary>
		Public Const TableField_CodArtCassa As String = "CodArtCassa"
		''' <summary>
		''' Campo "Codice Reparto Cassa" nella tabella / vista ("CodRepCassa")
		''' </summary>
		Public Const TableField_CodRepCassa As String = "CodRepCassa"
		''' <summary>
		''' Campo "Descrizione" nella tabella / vista ("Descrizione") %%Mapped%%
		''' </summary>
		Public Const TableField_Descrizione As String = "Descrizione"
		''' <summary>
		''' Campo "Codice Aliquota IVA" nella tabella / vista ("CodAliquotaIVA") %%Mapped%%
		''' </summary>
		Public Const TableField_CodAliquotaIVA As String = "CodAliquotaIVA"
		''' <summary>
		''' Campo "Aliquota IVA" nella tabella / vista ("AliquotaIVA")
		''' </summary>
		Public Const TableField_AliquotaIVA As String = "AliquotaIVA"
		''' <summary>
		''' Campo "Prezzo" nella tabella / vista ("Prezzo")
		''' </summary>
		Public Const TableField_Prezzo As String = "Prezzo"
		''' <summary>
		''' Campo "Codice Tipo Vendita Articolo" nella tabella / vista ("CodTipoVendArt")
		''' </summary>
		Public Const TableField_CodTipoVendArt As String = "CodTipoVendArt"
		''' <summary>
		''' Campo "Flag Movimenta Misura Corpo" nella tabella / vista ("FLArtMovMisuraCorpo")
		''' </summary>
		Public Const TableField_FLArtMovMisuraCorpo As String = "FLArtMovMisuraCorpo"
		''' <summary>
		''' Campo "Sigla Unita di Misura" nella tabella / vista ("SiglaUM")
		''' </summary>
		Public Const TableField_SiglaUM As String = "SiglaUM"
		''' <summary>
		''' Campo "Flag Imballo Unita di Misura" nella tabella / vista ("UnitaMisuraFLImballo")
		''' </summary>
		Public Const TableField_UnitaMisuraFLImballo As String = "UnitaMisuraFLImballo"
		''' <summary>
		''' Campo "Quantita" nella tabella / vista ("Quantita")
		''' </summary>
		Public Const TableField_Quantita As String = "Quantita"
		''' <summary>
		''' Campo "Quantita Misura" nella tabella / vista ("QtaMisura")
		''' </summary>
		Public Const TableField_QtaMisura As String = "QtaMisura"
		''' <summary>
		''' Campo "Totale" nella tabella / vista ("Totale")
		''' </summary>
		Public Const TableField_Totale As String = "Totale"
		''' <summary>
		''' Campo "Imponibile" nella tabella / vista ("Imponibile")
		''' </summary>
		Public Const TableField_Imponibile As String = "Imponibile"
		''' <summary>
		''' Campo "Imposta" nella tabella / vista ("Imposta")
		''' </summary>
		Public Const TableField_Imposta As String = "Imposta"
		''' <summary>
		''' Campo "Codice Omaggio" nella tabella / vista ("CodOmaggio")
		''' </summary>
		Public Const TableField_CodOmaggio As String = "CodOmaggio"
		''' <summary>
		''' The names pair these two fields with NumRiga and CodTipo at the top of the list; read
		''' together they hold a row number and a row type. Unlike NumRiga and CodTipo, neither
		''' carries the %%Mapped%% marker.
		''' </summary>
		Public Const TableField_ArtCompostoNumRigaRif As String = "ArtCompostoNumRigaRif"
		''' <summary>
		''' Unlike the other modules here, this one has no captions region, and it declares no ID
		''' field.
		''' </summary>
		Public Const TableField_ArtCompostoRigaRifCodTipo As String = "ArtCompostoRigaRifCodTipo"
		''' <summary>
		''' Same string as ScontriniConst.TableField_ID and
		''' ScontriniDettaglioConst.TableField_IDScontrino. No ViewName is declared because, per the
		''' summary above, the module, table and view all share the name "DocVendRows".
		''' </summary>
		Public Const TableField_IDScontrino As String = "IDScontrino"
#End Region

	End Module

End Namespace
