Namespace Pap05.Hts.Data2025
Partial Public Class HtsB14x06MeisaiData

	''' <summary>タイプ名</summary>
	Public Const TypeDataSetId As String = "HtsB14x06MeisaiData"
End Class
End Namespace
