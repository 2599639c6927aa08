/*
 * Names two relations as string constants, for code that refers to relations by name.
 */
namespace Sydadex.Base
{
    public class RelationsConst
    {
        public const string TableRelName_TessFid_SaldoAccumulatoreFid = "TessereFid_SaldoAccumulatoreFid";
        public const string TableRelName_RaccolteFid_AccumulatoriFid = "RaccolteFid_AccumulatoriFid";
    }
}
