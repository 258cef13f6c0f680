' Adds one public constant to this partial class, holding the class's own name as a string.
Namespace Pap05.Hts.Data2025
Partial Class HtsB06x03MeisaiData

    ''' <summary>
    ''' Because this is a Const, referencing assemblies get the value compiled in, so changing it
    ''' requires rebuilding them.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB06x03MeisaiData"

End Class
End Namespace
