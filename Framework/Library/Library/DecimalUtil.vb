Namespace Pap05.Framework.Library

    ''' <summary>Keeps amounts inside the range their columns and forms hold.</summary>
    Partial Public NotInheritable Class DecimalUtil

        Private Sub New()
        End Sub

        ''' <summary>The value, held to maxValue above and to minValue below.</summary>
        Public Shared Function CutDecimal(ByVal value As Decimal, ByVal maxValue As Decimal, ByVal minValue As Decimal) As Decimal
            If value > maxValue Then Return maxValue
            If value < minValue Then Return minValue
            Return value
        End Function

    End Class

End Namespace
