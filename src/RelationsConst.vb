' Relation names as string constants. A member name need not match its value:
' TableRelName_ListeClientiFid_ListeClientiFidCondizioni holds "Liste_Condizioni", and
' TableRelName_TessFid_SaldoAccumulatoreFid holds "TessereFid_SaldoAccumulatoreFid".
Namespace Sydadex.Base

	Public Module RelationsConst

		Public Const TableRelName_TessFid_SaldoAccumulatoreFid As String = "TessereFid_SaldoAccumulatoreFid"
		Public Const TableRelName_RaccolteFid_AccumulatoriFid As String = "RaccolteFid_AccumulatoriFid"
		Public Const TableRelName_ListeClientiFid_ListeClientiFidCondizioni As String = "Liste_Condizioni"
		Public Const TableRelName_Testata_Righe As String = "Testata_Righe"

	End Module

End Namespace
