' Adds a public string constant to a partial class.
Namespace Pap05.Hts.Data2025
Partial Class HtsB06x23MeisaiData
    ''' <summary>
    ''' Value is the class's own name, spelled exactly.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB06x23MeisaiData"
End Class
End Namespace
