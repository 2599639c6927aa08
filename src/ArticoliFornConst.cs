/*
 * Gives the supplier-article table, its view and their columns string constants. Its TableField_ID
 * value "IDArtForn" is the string that ArtFornPrezziListinoConst and ArticoliFornPVConst use for
 * TableField_IDArtForn, and IDArt matches ArticoliConst.TableField_ID.
 */
namespace Sydadex.Base;

public class ArticoliFornConst
{
    public const string TableName = "Fornitore_Articoli";
    public const string ViewName = "viewFornitore_Articoli";
    public const string TableField_ID = "IDArtForn";
    public const string TableField_IDFornitore = "IDFornitore";
    public const string TableField_IDArt = "IDArt";
    public const string TableField_CodArtForn = "CodArtForn";
    public const string TableField_Descrizione = "Descrizione";
    public const string TableField_NumRigaListino = "NumRigaListino";
    public const string TableField_PezziCartone = "PezziCartone";
    /// <summary>
    /// The three PalletNum constants and PezziCartone above are separate columns.
    /// </summary>
    public const string TableField_PalletNumImballiStrato = "PalletNumImballiStrato";
    public const string TableField_PalletNumImballi = "PalletNumImballi";
    public const string TableField_PalletNumStrati = "PalletNumStrati";
    /// <summary>
    /// FLAttivo and FLEsportato are separate columns.
    /// </summary>
    public const string TableField_FLAttivo = "FLAttivo";
    public const string TableField_TimeStampCol = "TimeStampCol";
    public const string TableField_CodForn = "CodForn";
    public const string TableField_DescrForn = "DescrForn";
    public const string TableField_FLEsportato = "FLEsportato";
    public const string TableField_Nota = "Nota";
    public const string TableField_CodArt = "CodArt";
    public const string TableField_DescrArt = "DescrArt";
    public const string TableField_CodStatoArt = "CodStatoArt";
    public const string TableField_DataInserimento = "DataInserimento";
}
