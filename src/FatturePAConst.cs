/*
 * Names the header table of an electronic invoice and its view. The table columns are grouped by
 * the prefix of the party each describes (Trasmittente_, Cedente_, Committente_, Destinatario_),
 * followed by five names added in the view and captions for the grid. The payment and line classes
 * beside this one point back to the header through the IDFatturaPA string that TableField_ID holds
 * here. All members are compile-time constants, so consumers see a changed value only after a
 * rebuild.
 */
namespace Sydadex.Base;

public class FatturePAConst
{
  public const string TableName = "FatturaPA_Testata";
  public const string ViewName = "viewFatturaPA_Testata";

  // Colonne tabella FatturaPA_Testata

  public const string TableField_ID = "IDFatturaPA";
  public const string TableField_CodStato = "CodStato";
  public const string TableField_CodTipo = "CodTipo";
  public const string TableField_Data = "Data";
  public const string TableField_Numero = "Numero";
  public const string TableField_Divisa = "Divisa";
  /// <summary>
  /// Header-level adjustments come as the pairs MaggiorazioneVal/MaggiorazionePerc and
  /// ScontoVal/ScontoPerc, the same four names FatturaPA_RigheConst uses for each line.
  /// </summary>
  public const string TableField_MaggiorazioneVal = "MaggiorazioneVal";
  public const string TableField_MaggiorazionePerc = "MaggiorazionePerc";
  public const string TableField_ScontoVal = "ScontoVal";
  public const string TableField_ScontoPerc = "ScontoPerc";
  public const string TableField_ImponibileTotale = "ImponibileTotale";
  public const string TableField_ImpostaTotale = "ImpostaTotale";
  public const string TableField_ImportoTotale = "ImportoTotale";
  public const string TableField_Arrotondamento = "Arrotondamento";
  public const string TableField_Causale = "Causale";
  public const string TableField_FLArt73 = "FLArt73";
  public const string TableField_Trasmittente_IDPaese = "Trasmittente_IDPaese";
  public const string TableField_Trasmittente_IDCodice = "Trasmittente_IDCodice";
  public const string TableField_Trasmittente_Telefono = "Trasmittente_Telefono";
  public const string TableField_Trasmittente_EMail = "Trasmittente_EMail";
  public const string TableField_ProgressivoInvio = "ProgressivoInvio";
  public const string TableField_Destinatario_Codice = "Destinatario_Codice";
  public const string TableField_Destinatario_IndirizzoPEC = "Destinatario_IndirizzoPEC";
  public const string TableField_IDFornitore = "IDFornitore";
  public const string TableField_IDSchemaPagForn = "IDSchemaPagForn";  // tag DatiPagamento usato SOLO SE NON ci sono piani di pagamento legati alle fatture
  /// <summary>
  /// The Cedente_ and Committente_ groups use the same twelve suffixes in the same order; IDPV sits
  /// between them and belongs to neither prefix.
  /// </summary>
  public const string TableField_Cedente_IDPaese = "Cedente_IDPaese";
  public const string TableField_Cedente_IDCodice = "Cedente_IDCodice";
  public const string TableField_Cedente_CodiceFiscale = "Cedente_CodiceFiscale";
  public const string TableField_Cedente_Denominazione = "Cedente_Denominazione";
  public const string TableField_Cedente_Nome = "Cedente_Nome";
  public const string TableField_Cedente_Cognome = "Cedente_Cognome";
  public const string TableField_Cedente_Titolo = "Cedente_Titolo";
  public const string TableField_Cedente_SedeIndirizzo = "Cedente_SedeIndirizzo";
  public const string TableField_Cedente_SedeCAP = "Cedente_SedeCAP";
  public const string TableField_Cedente_SedeComune = "Cedente_SedeComune";
  public const string TableField_Cedente_SedeProvincia = "Cedente_SedeProvincia";
  public const string TableField_Cedente_SedeIDNazione = "Cedente_SedeIDNazione";
  public const string TableField_IDPV = "IDPV";
	public const string TableField_Committente_IDPaese = "Committente_IDPaese";
  public const string TableField_Committente_IDCodice = "Committente_IDCodice";
  public const string TableField_Committente_CodiceFiscale = "Committente_CodiceFiscale";
  public const string TableField_Committente_Denominazione = "Committente_Denominazione";
  public const string TableField_Committente_Nome = "Committente_Nome";
  public const string TableField_Committente_Cognome = "Committente_Cognome";
  public const string TableField_Committente_Titolo = "Committente_Titolo";
  public const string TableField_Committente_SedeIndirizzo = "Committente_SedeIndirizzo";
  public const string TableField_Committente_SedeCAP = "Committente_SedeCAP";
  public const string TableField_Committente_SedeComune = "Committente_SedeComune";
  public const string TableField_Committente_SedeProvincia = "Committente_SedeProvincia";
  public const string TableField_Committente_SedeIDNazione = "Committente_SedeIDNazione";
  public const string TableField_Nota = "Nota";
  public const string TableField_TimeStampCol = "TimeStampCol";
 
  // Colonne e alias aggiunti nella vista 

  public const string TableField_DescrTipo = "DescrTipo";
  public const string TableField_DescrStato = "DescrStato";
  public const string TableField_Fornitore = "Fornitore";
  public const string TableField_PuntoVendita = "PuntoVendita";
  public const string TableField_CodPagato = "CodPagato";

  // Nomi campi (utili per la 'TidySqlGrid')

  public const string CaptionField_DescrTipo = "Tipo"; 
  public const string CaptionField_DescrStato = "Stato"; 
  public const string CaptionField_Fornitore = "Fornitore"; 
  public const string CaptionField_PuntoVendita = "Punto Vendita"; 
  public const string CaptionField_Data = "Data";
  public const string CaptionField_Numero = "Numero";
  public const string CaptionField_Divisa = "Divisa";
  public const string CaptionField_ImponibileTotale = "Imponibile Totale";
  public const string CaptionField_ImpostaTotale = "Imposta Totale";
  public const string CaptionField_ImportoTotale = "Importo Totale";
  public const string CaptionField_Causale = "Causale";
  public const string CaptionField_Cedente_IDCodice = "Cedente ID Fiscale";
  public const string CaptionField_Cedente_CodiceFiscale = "Cedente Codice Fiscale";
  public const string CaptionField_Cedente_Denominazione = "Cedente Denominazione"; 
  public const string CaptionField_Committente_IDCodice = "Committente ID Fiscale";
  public const string CaptionField_Committente_CodiceFiscale = "Committente Codice Fiscale";
  public const string CaptionField_Committente_Denominazione = "Committente Denominazione";

} // [FatturePAConst]
