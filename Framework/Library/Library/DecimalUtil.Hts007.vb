Namespace Pap05.Framework.Library

    Partial Public NotInheritable Class DecimalUtil

        ''' <summary>The value with its decimals cut off (an amount shown whole, as the estimated-return page shows its taxes).</summary>
        Public Shared Function CutDecimal(ByVal value As Decimal) As Decimal
            Return Decimal.Truncate(value)
        End Function

    End Class

End Namespace
