Imports System.IO
Imports System.Text

Namespace Pap05.Framework.Library

    ''' <summary>Reads and writes the settings files of the suite's programs ("[section]" lines followed by "key=value" lines).</summary>
    Public NotInheritable Class IniFileUtil

        ''' <summary>The value of key in section of file, or defaultValue when the file, the section or the key is missing.</summary>
        Public Shared Function GetIni(ByVal section As String, ByVal key As String, ByVal defaultValue As String, ByVal file As String) As String
            If Not System.IO.File.Exists(file) Then Return defaultValue
            Dim current As String = Nothing
            For Each line As String In System.IO.File.ReadAllLines(file, Encoding.Default)
                Dim text As String = line.Trim()
                If text.StartsWith("[") AndAlso text.EndsWith("]") Then
                    current = text.Substring(1, text.Length - 2)
                ElseIf current = section AndAlso text.Contains("=") AndAlso text.Substring(0, text.IndexOf("="c)).Trim() = key Then
                    Return text.Substring(text.IndexOf("="c) + 1).Trim()
                End If
            Next
            Return defaultValue
        End Function

        ''' <summary>Writes key=value into section of file, adding the section, the key or the file when missing.</summary>
        Public Shared Sub SetIni(ByVal section As String, ByVal key As String, ByVal value As String, ByVal file As String)
            Dim lines As New List(Of String)(If(System.IO.File.Exists(file), System.IO.File.ReadAllLines(file, Encoding.Default), New String() {}))
            Dim sectionLine As Integer = lines.FindIndex(Function(l) l.Trim() = "[" & section & "]")
            If sectionLine < 0 Then
                lines.Add("[" & section & "]")
                lines.Add(key & "=" & value)
            Else
                Dim index As Integer = sectionLine + 1
                While index < lines.Count AndAlso Not lines(index).Trim().StartsWith("[")
                    Dim text As String = lines(index).Trim()
                    If text.Contains("=") AndAlso text.Substring(0, text.IndexOf("="c)).Trim() = key Then
                        lines(index) = key & "=" & value
                        System.IO.File.WriteAllLines(file, lines, Encoding.Default)
                        Return
                    End If
                    index += 1
                End While
                lines.Insert(index, key & "=" & value)
            End If
            System.IO.File.WriteAllLines(file, lines, Encoding.Default)
        End Sub

    End Class

End Namespace
