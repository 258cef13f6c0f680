Namespace Pap05.Framework.Library

    Partial Public Class DateUtil

        ''' <summary>The number of eras known, oldest first in JapaneseEraInfoCollectionInfo.</summary>
        Public ReadOnly Property JapaneseEraInfoCollectionCount As Integer
            Get
                Return Eras.Length
            End Get
        End Property

        ''' <summary>The era at that index (0 is the oldest).</summary>
        Public ReadOnly Property JapaneseEraInfoCollectionInfo(ByVal index As Integer) As JapaneseEraInfo
            Get
                Return Eras(index)
            End Get
        End Property

        ''' <summary>The Western date of year, month and day of the era with that number; FormatException when no such date
        ''' exists (an unknown era, or 令和8/4/31), as the callers catch it.</summary>
        Public Function ToChristianEra(ByVal eraNumber As Integer, ByVal year As Integer, ByVal month As Integer, ByVal day As Integer) As Date
            Dim era As JapaneseEraInfo = Eras.FirstOrDefault(Function(e) e.EraNumber = eraNumber)
            If era Is Nothing Then Throw New FormatException("No era has the number " & eraNumber & ".")
            Try
                Return New Date(era.StartDate.Year + year - 1, month, day)
            Catch ex As ArgumentOutOfRangeException
                Throw New FormatException(String.Format("{0} {1}/{2}/{3} is no date.", era.Name, year, month, day), ex)
            End Try
        End Function

    End Class

End Namespace
