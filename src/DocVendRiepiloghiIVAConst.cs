/*
 * Names the VAT summary table of a sales document and its view, the columns the view takes from
 * viewAliquoteIVA, and two aliases. Like the other classes here, it holds only const strings that
 * are inlined into callers at compile time.
 */
namespace Sydadex.Base;

public class DocVendRiepiloghiIVAConst
{
  public const string TableName = "DocVendRiepilogoIVA";
  public const string ViewName = "viewDocVendRiepilogoIVA";

  // Colonne tabella DocVendRiepilogoIVA

  public const string TableField_IDDocVendTestata = "IDDocVendTestata";
  public const string TableField_IDAliquotaIVA = "IDAliquotaIVA";      // sia col sia alias
  public const string TableField_Imponibile = "Imponibile";
  public const string TableField_Imposta = "Imposta";
  public const string TableField_FLEsportato = "FLEsportato"; 
  
  // Colonne da viewAliquoteIVA

  public const string TableField_CodAliquota = "CodAliquota";  
  public const string TableField_DescrAliquotaIVA = "DescrAliquotaIVA";
  public const string TableField_Aliquota = "Aliquota";

  // Altri alias

  public const string TableField_FatturaPA_CodNatura = "FatturaPA_CodNatura";
  public const string TableField_FatturaPA_RifNormativo = "FatturaPA_RifNormativo";

} // [DocVendRiepiloghiIVAConst]
