Namespace Pap05.Framework.Library

    ''' <summary>Month counts of fiscal years (事業年度の月数).</summary>
    Partial Public NotInheritable Class TsukisuUtil

        Private Sub New()
        End Sub

        ''' <summary>A fiscal year: its first and last day.</summary>
        Public Class JigyoNendo
            Public Property FromJigyoNendo As Date
            Public Property ToJigyoNendo As Date
        End Class

        ''' <summary>The fiscal year of the given months that follows the year ending on toJigyoNendo.</summary>
        Public Shared Function JigyoNendoCalc(ByVal toJigyoNendo As Date, ByVal tsukisu As Integer) As JigyoNendo
            Dim fromDate As Date = toJigyoNendo.Date.AddDays(1)
            Return New JigyoNendo() With {.FromJigyoNendo = fromDate, .ToJigyoNendo = fromDate.AddMonths(tsukisu).AddDays(-1)}
        End Function

        ''' <summary>The whole months from fromDate to toDate (both included); a part month is dropped.</summary>
        Public Shared Function TsukisuCalcDown(ByVal fromDate As Date, ByVal toDate As Date) As Integer
            Return WholeMonths(fromDate, toDate)
        End Function

        ''' <summary>The months from fromDate to toDate (both included); a part month counts as one.</summary>
        Public Shared Function TsukisuCalcUp(ByVal fromDate As Date, ByVal toDate As Date) As Integer
            Dim months As Integer = WholeMonths(fromDate, toDate)
            If fromDate.Date.AddMonths(months).AddDays(-1) < toDate.Date Then months += 1
            Return months
        End Function

        Private Shared Function WholeMonths(ByVal fromDate As Date, ByVal toDate As Date) As Integer
            If toDate.Date < fromDate.Date Then Return 0
            Dim months As Integer = (toDate.Year - fromDate.Year) * 12 + toDate.Month - fromDate.Month + 1
            While months > 0 AndAlso fromDate.Date.AddMonths(months).AddDays(-1) > toDate.Date
                months -= 1
            End While
            Return months
        End Function

    End Class

End Namespace
