Imports System.Text

Namespace Pap05.Framework.Library

    ''' <summary>
    ''' Text helpers of the forms, which count lengths in bytes as the forms' fields do: a half-width
    ''' character (ASCII, half-width katakana) is one byte, any other character two.
    ''' </summary>
    Partial Public NotInheritable Class Strings

        Private Sub New()
        End Sub

        ''' <summary>The result of MidB2.</summary>
        Public Class MidBResult
            Public Property Value As String
        End Class

        ''' <summary>
        ''' The part of the text from byte position start (1 = first) that fits in length bytes. A
        ''' two-byte character that would be split at either end is left out. A length of 0 takes the
        ''' rest of the text (the office screen takes a municipality's name after its 6-byte code so).
        ''' </summary>
        Public Shared Function MidB(ByVal text As String, ByVal start As Integer, ByVal length As Integer) As String
            If String.IsNullOrEmpty(text) OrElse length < 0 Then Return String.Empty
            If length = 0 Then length = Integer.MaxValue
            Dim result As New StringBuilder()
            Dim position As Integer = 1
            Dim used As Integer = 0
            For Each c As Char In text
                Dim size As Integer = ByteCount(c)
                If position >= start Then
                    If used + size > length Then Exit For
                    result.Append(c)
                    used += size
                End If
                position += size
            Next
            Return result.ToString()
        End Function

        ''' <summary>MidB, handed back as a result object.</summary>
        Public Shared Function MidB2(ByVal text As String, ByVal start As Integer, ByVal length As Integer) As MidBResult
            Return New MidBResult() With {.Value = MidB(text, start, length)}
        End Function

        ''' <summary>
        ''' Divides the text into count pieces of at most length bytes each, in order; pieces the
        ''' text does not reach are empty, text beyond the last piece is dropped.
        ''' </summary>
        Public Shared Function StringDivide(ByVal text As String, ByVal count As Integer, ByVal length As Integer) As String()
            Dim pieces(count - 1) As String
            Dim rest As String = If(text, String.Empty)
            For i As Integer = 0 To count - 1
                pieces(i) = MidB(rest, 1, length)
                rest = rest.Substring(pieces(i).Length)
            Next
            Return pieces
        End Function

        ''' <summary>The text without its half-width and full-width spaces.</summary>
        Public Shared Function RemoveSpace(ByVal text As String) As String
            If text Is Nothing Then Return String.Empty
            Return text.Replace(" ", String.Empty).Replace("　", String.Empty)
        End Function

        ''' <summary>The first length characters (as Visual Basic's Left).</summary>
        Public Shared Function Left(ByVal text As String, ByVal length As Integer) As String
            Return Global.Microsoft.VisualBasic.Strings.Left(text, length)
        End Function

        ''' <summary>The last length characters (as Visual Basic's Right).</summary>
        Public Shared Function Right(ByVal text As String, ByVal length As Integer) As String
            Return Global.Microsoft.VisualBasic.Strings.Right(text, length)
        End Function

        Private Shared Function ByteCount(ByVal c As Char) As Integer
            If AscW(c) < &H80 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F) Then Return 1
            Return 2
        End Function

    End Class

End Namespace
