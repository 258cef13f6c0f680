Imports System.Windows.Forms

''' <summary>What the tests that drive the program's screens share.</summary>
Friend Module ScreenTesting

    ''' <summary>A field or property of target, of its own class or a base class, whatever its access.</summary>
    Friend Function Member(ByVal target As Object, ByVal name As String) As Object
        Dim t As Type = target.GetType()
        While t IsNot Nothing
            Const flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly
            Dim f = t.GetField(name, flags)
            If f IsNot Nothing Then Return f.GetValue(target)
            Dim p = t.GetProperty(name, flags)
            If p IsNot Nothing Then Return p.GetValue(target)
            t = t.BaseType
        End While
        Throw New MissingMemberException(name)
    End Function

    ''' <summary>The text of a message box the program shows; of another window, its title.</summary>
    Friend Function MessageText(ByVal window As Form) As String
        Dim text As Reflection.FieldInfo = window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(text Is Nothing, window.Text, CStr(text.GetValue(window)))
    End Function

    ''' <summary>Lets the screens handle their messages for about times x 10 ms.</summary>
    Friend Sub Pump(ByVal times As Integer)
        For i As Integer = 1 To times
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

End Module
