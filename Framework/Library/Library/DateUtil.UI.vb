Namespace Pap05.Framework.Library

    Partial Public Class DateUtil

        ''' <summary>ConvertAbbreviation's kind for the era's full name.</summary>
        Public Const ERA_FULL_NAME As Integer = 0

        ''' <summary>The lowest and highest value an era date's year, month or day may take.</summary>
        Public Structure ValueRange
            Public Min As Integer
            Public Max As Integer

            Public Sub New(ByVal min As Integer, ByVal max As Integer)
                Me.Min = min
                Me.Max = max
            End Sub
        End Structure

        ''' <summary>The years of the era named eraName: 1 to its last year (99 for the current era).</summary>
        Public Function GetYearRange(ByVal eraName As String) As ValueRange
            Dim index As Integer = EraIndex(eraName)
            If index + 1 >= Eras.Length Then Return New ValueRange(1, 99)
            Return New ValueRange(1, Eras(index + 1).StartDate.Year - Eras(index).StartDate.Year + 1)
        End Function

        ''' <summary>The months of that year of the era: its first year starts with the era's first month, its last ends with the era's last month.</summary>
        Public Function GetMonthRange(ByVal eraName As String, ByVal year As Integer) As ValueRange
            Dim index As Integer = EraIndex(eraName)
            Dim first As Date = Eras(index).StartDate
            Dim min As Integer = If(year <= 1, first.Month, 1)
            Dim max As Integer = 12
            If index + 1 < Eras.Length AndAlso first.Year + year - 1 >= Eras(index + 1).StartDate.Year Then
                max = Eras(index + 1).StartDate.AddDays(-1).Month
            End If
            Return New ValueRange(min, max)
        End Function

        ''' <summary>The days of that month of that year of the era, within the era's first and last day.</summary>
        Public Function GetDayRange(ByVal eraName As String, ByVal year As Integer, ByVal month As Integer) As ValueRange
            Dim index As Integer = EraIndex(eraName)
            Dim westernYear As Integer = Eras(index).StartDate.Year + year - 1
            Dim min As Integer = 1
            Dim max As Integer = Date.DaysInMonth(westernYear, month)
            If year <= 1 AndAlso month = Eras(index).StartDate.Month Then min = Eras(index).StartDate.Day
            If index + 1 < Eras.Length Then
                Dim last As Date = Eras(index + 1).StartDate.AddDays(-1)
                If westernYear = last.Year AndAlso month = last.Month Then max = last.Day
            End If
            Return New ValueRange(min, max)
        End Function

        Partial Public Class JapaneseEraInfo
            ''' <summary>The key that picks the era (its abbreviation's letter).</summary>
            Public ReadOnly Property Symbol As Char
                Get
                    Return Abbreviation(0)
                End Get
            End Property
        End Class

        Private Shared Function EraIndex(ByVal eraName As String) As Integer
            For i As Integer = 0 To Eras.Length - 1
                If Eras(i).Name = eraName Then Return i
            Next
            Throw New ArgumentOutOfRangeException("eraName", eraName, "No era has this name.")
        End Function

    End Class

End Namespace
