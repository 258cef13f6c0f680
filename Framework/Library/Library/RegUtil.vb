Imports Microsoft.Win32

Namespace Pap05.Framework.Library

    ''' <summary>Reads the suite's settings kept in the user's registry.</summary>
    Public NotInheritable Class RegUtil

        ''' <summary>The text value name under the user's key keyPath; empty when the key or the value is missing.</summary>
        Public Shared Function GetGeneralSettingString(ByVal keyPath As String, ByVal name As String) As String
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(keyPath)
                If key Is Nothing Then Return String.Empty
                Return CStr(If(key.GetValue(name), String.Empty))
            End Using
        End Function

    End Class

End Namespace
