Namespace Pap05.Framework.Library

    Partial Public NotInheritable Class DecimalUtil

        ''' <summary>value kept within the amounts a number field takes by default (12 digits either side of zero).</summary>
        Public Shared Function CutDecimal(ByVal value As Decimal) As Decimal
            Return CutDecimal(value, 999999999999D, -999999999999D)
        End Function

        ''' <summary>value cut to the decimals of the number pattern digit (e.g. "#,##0.0" keeps one), then kept between minValue and maxValue.</summary>
        Public Shared Function CutDecimal(ByVal value As Decimal, ByVal maxValue As Decimal, ByVal minValue As Decimal, ByVal digit As String) As Decimal
            Dim point As Integer = If(digit, String.Empty).IndexOf("."c)
            Dim decimals As Integer = If(point < 0, 0, digit.Length - point - 1)
            Dim scale As Decimal = CDec(System.Math.Pow(10, decimals))
            Return CutDecimal(Decimal.Truncate(value * scale) / scale, maxValue, minValue)
        End Function

    End Class

End Namespace
