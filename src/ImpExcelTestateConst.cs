/*
 * Names the table of Excel import setups. Each setup records a spreadsheet file and sheet, layout
 * options and links to a price cluster, supplier, department, category, class, VAT rate and
 * purchase unit, plus a set of FL flags. The setup's key string is also
 * ImpExcelMapColonneConst.TableField_IDImpExcelTestata, which ties column mappings to a setup. The
 * view adds code and description columns for the linked records, and captions label four of the
 * fields.
 */
namespace Sydadex.Base
{
    public class ImpExcelTestateConst
    {
        // Tabella
        public const string TableName = "ImpExcelTestata";
        //vista
        public const string ViewName = "viewImpExcelTestata";
        // Campi
        public const string TableField_ID = "IDImpExcelTestata";
        public const string TableField_CodTipo = "CodTipo";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_FullFileName = "FullFileName";
        public const string TableField_FLRigaTestata = "FLRigaTestata";
        public const string TableField_OffSetRighe = "OffSetRighe";
        public const string TableField_NomeFoglio = "NomeFoglio";
        /// <summary>
        /// Several link names are the same strings as the key constants of their tables:
        /// IDClusterPrezzi equals ClusterPrezziConst.TableField_ID, IDCategoria equals
        /// CategorieConst.TableField_ID, IDClasse equals ClassiConst.TableField_ID and
        /// IDAliquotaIVA equals AliquoteIVAConst.TableField_ID.
        /// </summary>
        public const string TableField_IDClusterPrezzi = "IDClusterPrezzi";
        public const string TableField_IDFornitore = "IDFornitore";
        public const string TableField_IDReparto = "IDReparto";
        public const string TableField_IDCategoria = "IDCategoria";
        public const string TableField_IDClasse = "IDClasse";
        public const string TableField_IDAliquotaIVA = "IDAliquotaIVA";
        public const string TableField_IDUnitaMisuraAcq = "IDUnitaMisuraAcq";
        /// <summary>
        /// The FL names from here to FLSpostaCodiciArtForn are only column names; this class fixes
        /// neither their stored type nor which combinations are allowed.
        /// </summary>
        public const string TableField_FLSelFile = "FLSelFile";
        public const string TableField_FLAzzeraOrdinabilita = "FLAzzeraOrdinabilita";
        public const string TableField_FLChiediDateValidita = "FLChiediDateValidita";
        public const string TableField_FLImportaDescArtForn = "FLImportaDescArtForn";
        public const string TableField_FLUsaPrimoFoglio = "FLUsaPrimoFoglio";
        public const string TableField_FLUsaDescrArtForn = "FLUsaDescrArtForn";
        public const string TableField_FLUsaUnitaMisuraConf = "FLUsaUnitaMisuraConf";
        public const string TableField_FLUsaUnitaMisuraAcq = "FLUsaUnitaMisuraAcq";
        public const string TableField_FLUsaAlberoMerceologico = "FLUsaAlberoMerceologico";
        public const string TableField_FLUsaPrezzoVendConsigliato = "FLUsaPrezzoVendConsigliato";
        public const string TableField_FLSpostaCodiciCassa = "FLSpostaCodiciCassa";
        public const string TableField_FLSpostaCodiciArtForn = "FLSpostaCodiciArtForn";
        public const string TableField_DecArrotondamento = "DecArrotondamento";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol"; 
        //campi aggiunti nella vista
        public const string TableField_DescrTipo = "DescrTipo";
        public const string TableField_CodClusterPrezzi = "CodClusterPrezzi";
        public const string TableField_CodForn = "CodForn";
        public const string TableField_CodRepCassa = "CodRepCassa";
        public const string TableField_CodCategoria = "CodCategoria";
        public const string TableField_CodClasse = "CodClasse";
        public const string TableField_SiglaUMAcq = "SiglaUMAcq";
        public const string TableField_AliquotaIVA = "AliquotaIVA";
        /// <summary>
        /// Captions follow on directly from the view fields. CaptionField_DescrTipo labels the view
        /// column DescrTipo, not the stored CodTipo.
        /// </summary>
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_FullFileName = "File Excel Riferimento";
        public const string CaptionField_Nota = "Nota";
        public const string CaptionField_DescrTipo = "Tipo";
    }
}
