Namespace Pap05.Hts.Report2025

    Partial Public Class HtsReportCommon

        ''' <summary>
        ''' An amount in the helper's own format (13 digits, zero shown) or the pattern given, right-aligned in
        ''' the pattern's width plus two bytes, a minus printed as △ (as SetNumericValue sizes its fields).
        ''' DBNull gives an empty string.
        ''' </summary>
        Friend Shared Function NRSetFormat(ByVal value As Object, Optional ByVal formatstring As String = "#,###,###,###,##0") As String
            Return NRSetFormat(value, formatstring, formatstring.Length + 2, True)
        End Function

    End Class

End Namespace
