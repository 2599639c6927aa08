/*
 * Names a view that returns, for each check, store, register, date and VAT rate, the taxable base,
 * tax and amount, together with the lowest and highest invoice numbers.
 */
namespace Sydadex.Base
{
    public class InfoCtrlIncassi_AliquotaIVAFattScontrinoConst
    {
        // Tabella
        public const string TableName = "viewInfoCtrlIncasso_AliquotaIVAFattScontrino";
        //vista
        public const string ViewName = "viewInfoCtrlIncasso_AliquotaIVAFattScontrino";
        // Campi
        public const string TableField_IDInfoCtrlIncasso = "IDInfoCtrlIncasso";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDRegCassa = "IDRegCassa";
        public const string TableField_Data = "Data";
        public const string TableField_Aliquota = "Aliquota";
        public const string TableField_Imponibile = "Imponibile";
        public const string TableField_Imposta = "ImpImpostaonibile";
        public const string TableField_Importo = "Importo";
        public const string TableField_NumFattMin = "NumFattMin";
        public const string TableField_NumFattMax = "NumFattMax";

    }
}
