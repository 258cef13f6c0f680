Namespace Pap05.Framework.Library

    ''' <summary>Reads a value that may be Nothing or DBNull as a plain value (zero, empty, False).</summary>
    Partial Public Class NullReplace

        ''' <summary>
        ''' Text that IsNumeric rejects, such as "abc", gives 0 instead of an exception.
        ''' </summary>
        Public Shared Function NDec(ByVal value As Object) As Decimal
            If IsNothing(value) OrElse IsDBNull(value) OrElse Not IsNumeric(value) Then Return 0D
            Return CDec(value)
        End Function

        ''' <summary>
        ''' CInt rounds half to even, so 2.5 gives 2 and 3.5 gives 4.
        ''' </summary>
        Public Shared Function NInt(ByVal value As Object) As Integer
            If IsNothing(value) OrElse IsDBNull(value) OrElse Not IsNumeric(value) Then Return 0
            Return CInt(value)
        End Function

        Public Shared Function NStr(ByVal value As Object) As String
            If IsNothing(value) OrElse IsDBNull(value) Then Return String.Empty
            Return CStr(value)
        End Function

        ''' <summary>
        ''' A numeric string is True when not zero ("0" False, "-2" True); any other string is True
        ''' only for "True" in any case, so "yes" gives False; other values go through CBool, where
        ''' 0 is False.
        ''' </summary>
        Public Shared Function NBool(ByVal value As Object) As Boolean
            If IsNothing(value) OrElse IsDBNull(value) Then Return False
            If TypeOf value Is String Then
                Dim text As String = CStr(value)
                If IsNumeric(text) Then Return CDec(text) <> 0D
                Return String.Equals(text, Boolean.TrueString, StringComparison.OrdinalIgnoreCase)
            End If
            Return CBool(value)
        End Function

    End Class

End Namespace
