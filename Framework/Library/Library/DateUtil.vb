Namespace Pap05.Framework.Library

    ''' <summary>Converts dates between the Western and the Japanese calendar.</summary>
    Partial Public Class DateUtil

        ''' <summary>One era: its number, name, abbreviation and first day.</summary>
        Partial Public Class JapaneseEraInfo
            ''' <summary>
            ''' The number saved with a date stored in parts; GetEraName and ToChristianEra find the
            ''' era by this value, not by its place in Eras.
            ''' </summary>
            Public Property EraNumber As Integer
            Public Property Name As String
            Public Property Abbreviation As String
            ''' <summary>
            ''' First day of the era, whose calendar year is the era's year 1, so year N of the era
            ''' is StartDate.Year + N - 1; the day before the next era's StartDate is this era's
            ''' last day.
            ''' </summary>
            Public Property StartDate As Date
        End Class

        ''' <summary>
        ''' Must stay oldest first: ToJapaneseEra scans from the end, and the range methods treat
        ''' index + 1 as the following era.
        ''' </summary>
        Private Shared ReadOnly Eras As JapaneseEraInfo() = {
            New JapaneseEraInfo() With {.EraNumber = 1, .Name = "明治", .Abbreviation = "M", .StartDate = #1/1/1868#},
            New JapaneseEraInfo() With {.EraNumber = 2, .Name = "大正", .Abbreviation = "T", .StartDate = #7/30/1912#},
            New JapaneseEraInfo() With {.EraNumber = 3, .Name = "昭和", .Abbreviation = "S", .StartDate = #12/25/1926#},
            New JapaneseEraInfo() With {.EraNumber = 4, .Name = "平成", .Abbreviation = "H", .StartDate = #1/8/1989#},
            New JapaneseEraInfo() With {.EraNumber = 5, .Name = "令和", .Abbreviation = "R", .StartDate = #5/1/2019#}}

        ''' <summary>The date in the era that holds it.</summary>
        Public Function ToJapaneseEra(ByVal value As Date) As JapaneseEra
            ' Newest first, the first era starting on or before the date holds it; 1989-01-07
            ' misses 令和 and 平成 (from 1/8) and lands in 昭和, year 1989 - 1926 + 1 = 64.
            For i As Integer = Eras.Length - 1 To 0 Step -1
                ' Comparing value.Date drops the time of day, so a date on an era's first day
                ' counts as that era.
                If value.Date >= Eras(i).StartDate Then
                    Return New JapaneseEra() With {.EraNumber = Eras(i).EraNumber, .Era = Eras(i).Name, .Abbreviation = Eras(i).Abbreviation,
                                                   .Year = value.Year - Eras(i).StartDate.Year + 1, .Month = value.Month, .Day = value.Day}
                End If
            Next
            ' Only dates before 1868-01-01 reach here.
            Throw New ArgumentOutOfRangeException("value", value, "The date lies before the first era.")
        End Function

    End Class

End Namespace
