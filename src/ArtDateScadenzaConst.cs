/*
 * Holds the table name, view name, column names and display captions for product expiry-date
 * records, all as compile-time string constants in one class. Code elsewhere builds queries and
 * grids from these names, so each value has to match the database object spelled exactly the same
 * way. C# copies const values into every assembly that references them at compile time. A changed
 * value therefore reaches those assemblies only after they are rebuilt.
 */
namespace Sydadex.Base {
    /// <summary>
    /// Column constants fall into two runs: ten from the ID up to TimeStampCol, then codes,
    /// descriptions and stock quantities after it. The captions below cover only part of either
    /// run.
    /// </summary>
    public class ArtDateScadenzaConst {
        public const string TableName = "Articolo_DateScadenza";
        public const string ViewName = "viewArticolo_DateScadenza";
        public const string TableField_ID = "IDArtDataScadenza";
        public const string TableField_IDPV = "IDPV";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_Data = "Data";
        public const string TableField_FLEsaurito = "FLEsaurito";
        public const string TableField_DataEsaurito = "DataEsaurito";
        public const string TableField_DataIns = "DataIns";
        public const string TableField_FLCancellato = "FLCancellato";
        public const string TableField_FLEsportato = "FLEsportato";
        public const string TableField_TimeStampCol = "TimeStampCol";
        public const string TableField_CodPV = "CodPV";
        public const string TableField_DescrPV = "DescrPV";
        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";
        public const string TableField_CodStatoArt = "CodStatoArt";
        public const string TableField_IDRepartoCassa = "IDRepartoCassa";
        public const string TableField_CodRepCassa = "CodRepCassa";
        public const string TableField_DescrRepCassa = "DescrRepCassa";
        public const string TableField_IDCategoria = "IDCategoria";
        public const string TableField_CodCategoria = "CodCategoria";
        public const string TableField_DescrCategoria = "DescrCategoria";
        public const string TableField_IDClasse = "IDClasse";
        public const string TableField_CodClasse = "CodClasse";
        public const string TableField_DescrClasse = "DescrClasse";
        public const string TableField_IDSottoClasse = "IDSottoClasse";
        public const string TableField_CodSottoClasse = "CodSottoClasse";
        public const string TableField_DescrSottoClasse = "DescrSottoClasse";
        public const string TableField_IDProduttore = "IDProduttore";
        public const string TableField_IDGruppoArt = "IDGruppoArt";
        public const string TableField_QtaGiacenza = "QtaGiacenza";
        public const string TableField_QtaMisuraGiacenza = "QtaMisuraGiacenza";

        /// <summary>
        /// Each caption is keyed by the same suffix as its column constant; for example,
        /// CaptionField_CodPV labels the column named by TableField_CodPV. The ID columns,
        /// TimeStampCol, CodStatoArt, FLCancellato and FLEsportato have no caption.
        /// </summary>
        public const string CaptionField_CodPV = "Cod. Punto Vendita";
        public const string CaptionField_DescrPV = "Descr. Punto Vendita";
        public const string CaptionField_CodArt = "Codice";
        public const string CaptionField_DescrArt = "Descrizione";
        public const string CaptionField_Data = "Data";
        public const string CaptionField_FLEsaurito = "Esaurito";
        public const string CaptionField_DataEsaurito = "Data Esaurito";
        public const string CaptionField_DataIns = "Data Ins.";
        /// <summary>
        /// The caption text contains a non-ASCII character, so the source file encoding has to
        /// preserve it for the caption to display as written.
        /// </summary>
        public const string CaptionField_QtaGiacenza = "Q.tà Giacenza";
        public const string CaptionField_QtaMisuraGiacenza = "Q.tà Misura Giacenza";
        public const string CaptionField_CodRepCassa = "Cod. Reparto Cassa";
        public const string CaptionField_DescrRepCassa = "Descr. Reparto Cassa";
        public const string CaptionField_CodCategoria = "Cod. Categoria";
        public const string CaptionField_DescrCategoria = "Descr. Categoria";
        public const string CaptionField_CodClasse = "Cod. Classe";
        public const string CaptionField_DescrClasse = "Descr. Classe";
        public const string CaptionField_CodSottoClasse = "Cod. Sotto Classe";
        public const string CaptionField_DescrSottoClasse = "Descr. Sotto Classe";
    }
}
