/*
 * Names the tables, views, columns and captions for product assortments, product baskets and the
 * products assigned to each basket. PanieriArtArtConst connects the two sides only by column name:
 * its IDPaniereArt has the same value as PanieriArtConst.TableField_ID, and its IDArt has the same
 * value as the IDArt declared in ArtDateScadenzaConst. Any join built from these constants relies
 * on those values staying equal.
 */
namespace Sydadex.Base
{
    public class AssortimentiArtConst
    {
        public const string TableName = "AssortimentoArt";
        public const string ViewName = "viewAssortimentoArt";
        public const string TableField_ID = "IDAssortimentoArt";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";
        /// <summary>
        /// NumArt and NumCliFatt follow TimeStampCol and, unlike it, each has a caption.
        /// </summary>
        public const string TableField_NumArt = "NumArt";
        public const string TableField_NumCliFatt = "NumCliFatt";

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_Nota = "Nota";
        public const string CaptionField_NumArt = "Num. Articoli";
        public const string CaptionField_NumCliFatt = "Num. Clienti Fatt.";
    }

    public class PanieriArtConst
    {
        public const string TableName = "PaniereArt";
        public const string ViewName = "viewPaniereArt";
        public const string TableField_ID = "IDPaniereArt";
        public const string TableField_Codice = "Codice";
        public const string TableField_Descrizione = "Descrizione";
        public const string TableField_Nota = "Nota";
        public const string TableField_TimeStampCol = "TimeStampCol";

        public const string CaptionField_Codice = "Codice";
        public const string CaptionField_Descrizione = "Descrizione";
        public const string CaptionField_Nota = "Nota";
    }

    /// <summary>
    /// Unlike the other classes here, it declares no TableField_ID, so its ID columns are IDArt,
    /// IDPaniereArt and four more that follow them.
    /// </summary>
    public class PanieriArtArtConst
    {
        public const string TableName = "PaniereArt_Articoli";
        public const string ViewName = "viewPaniereArt_Articoli";
        public const string TableField_IDArt = "IDArt";
        public const string TableField_IDPaniereArt = "IDPaniereArt";
        public const string TableField_IDRepartoCassa = "IDRepartoCassa";
        public const string TableField_IDCategoria = "IDCategoria";
        public const string TableField_IDClasse = "IDClasse";
        public const string TableField_IDSottoClasse = "IDSottoClasse";
        public const string TableField_CodArt = "CodArt";
        public const string TableField_DescrArt = "DescrArt";
        /// <summary>
        /// Spelled CodRepartoCassa and DescrRepartoCassa here, while ArtDateScadenzaConst uses
        /// CodRepCassa and DescrRepCassa, so the two classes cannot share one column name for
        /// these.
        /// </summary>
        public const string TableField_CodRepartoCassa = "CodRepartoCassa";
        public const string TableField_DescrRepartoCassa = "DescrRepartoCassa";
        public const string TableField_CodCategoria = "CodCategoria";
        public const string TableField_DescrCategoria = "DescrCategoria";
        public const string TableField_CodClasse = "CodClasse";
        public const string TableField_DescrClasse = "DescrClasse";
        public const string TableField_CodSottoClasse = "CodSottoClasse";
        public const string TableField_DescrSottoClasse = "DescrSottoClasse";
    }
}
