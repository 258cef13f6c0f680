Imports System.Runtime.CompilerServices

Namespace Pap05.Framework.Library

    ''' <summary>Strings' byte-counting helpers, callable on a String itself.</summary>
    Public Module StringExtensions

        ''' <summary>Strings.MidB on this text: the part from byte position start (1 = first) that fits in length bytes.</summary>
        <Extension()>
        Public Function MidB(ByVal text As String, ByVal start As Integer, ByVal length As Integer) As String
            Return Strings.MidB(text, start, length)
        End Function

    End Module

End Namespace
