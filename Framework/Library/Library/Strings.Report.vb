Namespace Pap05.Framework.Library

    Partial Public NotInheritable Class Strings

        ''' <summary>
        ''' The value in the format, right-aligned in a field of length bytes (as the forms count them). With
        ''' minusReplacement a minus sign is printed as △, as the tax forms write negative amounts. A text
        ''' longer than the field is handed back whole.
        ''' </summary>
        Public Shared Function RSetFormat(ByVal value As Decimal, ByVal formatString As String, ByVal length As Integer, Optional ByVal minusReplacement As Boolean = False) As String
            Dim text As String = value.ToString(formatString)
            If minusReplacement Then text = text.Replace("-", "△")
            Dim used As Integer = text.Sum(Function(c) ByteCount(c))
            Return If(used < length, New String(" "c, length - used) & text, text)
        End Function

    End Class

End Namespace
