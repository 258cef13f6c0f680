Namespace Pap05.Framework.Library

    Partial Public NotInheritable Class Strings

        ''' <summary>
        ''' The text made safe inside a quoted literal of a DataTable filter ('...'): a single quote
        ''' is doubled. For a LIKE pattern (isLike) the wildcards * and % and the bracket [ are
        ''' also taken literally, each enclosed in brackets. Nothing gives an empty string.
        ''' </summary>
        Public Shared Function EscapeQ(ByVal text As String, ByVal isLike As Boolean) As String
            If text Is Nothing Then Return String.Empty
            If isLike Then
                Dim escaped As New System.Text.StringBuilder()
                For Each c As Char In text
                    If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                        escaped.Append("["c).Append(c).Append("]"c)
                    Else
                        escaped.Append(c)
                    End If
                Next
                text = escaped.ToString()
            End If
            Return text.Replace("'", "''")
        End Function

    End Class

End Namespace
