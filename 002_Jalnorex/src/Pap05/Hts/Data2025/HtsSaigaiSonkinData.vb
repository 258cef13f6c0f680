' Adds a public string constant to this partial class.
Namespace Pap05.Hts.Data2025
Partial Class HtsSaigaiSonkinData
    ''' <summary>
    ''' The value is exactly the class's own name.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsSaigaiSonkinData"
End Class
End Namespace
