Namespace Pap05.Framework.Library

    ''' <summary>The tax calculations' arithmetic: rounding to a digit position (down, up, half away from zero) and division to a number of decimals.</summary>
    ''' <remarks>digits: decimals to keep; a negative value rounds left of the point (-2 = to the hundreds).</remarks>
    Partial Public NotInheritable Class Math

        Private Sub New()
        End Sub

        ''' <summary>Digits of RoundDown/RoundUp that cut an amount to the hundreds (切捨TABLE).</summary>
        Public Const enm100 As Integer = -2

        ''' <summary>Cuts the value toward zero at the digit position.</summary>
        Public Shared Function RoundDown(ByVal value As Decimal, ByVal digits As Integer) As Decimal
            Dim scale As Decimal = Scale10(digits)
            Return Decimal.Truncate(value * scale) / scale
        End Function

        ''' <summary>Raises the value away from zero at the digit position when anything is cut.</summary>
        Public Shared Function RoundUp(ByVal value As Decimal, ByVal digits As Integer) As Decimal
            Dim scale As Decimal = Scale10(digits)
            Dim scaled As Decimal = value * scale
            Dim cut As Decimal = Decimal.Truncate(scaled)
            If cut <> scaled Then cut += System.Math.Sign(scaled)
            Return cut / scale
        End Function

        ''' <summary>Rounds half away from zero at the digit position (四捨五入).</summary>
        Public Shared Function ToHalfAjust(ByVal value As Decimal, ByVal digits As Integer) As Decimal
            Dim scale As Decimal = Scale10(digits)
            Return System.Math.Round(value * scale, MidpointRounding.AwayFromZero) / scale
        End Function

        ''' <summary>Cuts the decimals after the given number of places.</summary>
        Public Shared Function RoundDownAfterPoint(ByVal value As Decimal, ByVal digits As Integer) As Decimal
            Return RoundDown(value, digits)
        End Function

        ''' <summary>dividend / divisor cut to the given decimals; a zero divisor gives 0.</summary>
        Public Shared Function Divide(ByVal dividend As Decimal, ByVal divisor As Decimal, ByVal digits As Integer) As Decimal
            If divisor = 0D Then Return 0D
            Return RoundDown(dividend / divisor, digits)
        End Function

        Public Shared Function Min(ByVal value1 As Decimal, ByVal value2 As Decimal) As Decimal
            Return System.Math.Min(value1, value2)
        End Function

        Private Shared Function Scale10(ByVal digits As Integer) As Decimal
            Dim scale As Decimal = 1D
            For i As Integer = 1 To System.Math.Abs(digits)
                scale *= 10D
            Next
            Return If(digits >= 0, scale, 1D / scale)
        End Function

    End Class

End Namespace
