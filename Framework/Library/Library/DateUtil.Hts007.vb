Namespace Pap05.Framework.Library

    Partial Public Class DateUtil

        ''' <summary>
        ''' The name of the era with that number (1 明治 ... 5 令和), as saved with a date in parts
        ''' (era, year, month, day). An unknown number (0 when nothing was saved) gives an empty
        ''' string, so the screens fall back to their default era.
        ''' </summary>
        Public Function GetEraName(ByVal eraNumber As Integer) As String
            Dim era As JapaneseEraInfo = Eras.FirstOrDefault(Function(e) e.EraNumber = eraNumber)
            If era Is Nothing Then Return String.Empty
            Return era.Name
        End Function

    End Class

End Namespace
