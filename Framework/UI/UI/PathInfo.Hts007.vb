Imports System.IO

Namespace Pap05.Framework.UI

    Partial Public Class PathInfo

        ''' <summary>
        ''' The folder of the form and template files (Crf beside the program), ending with a separator.
        ''' This program has one such folder for local and server use and for every subsystem and
        ''' version, so the arguments do not change it.
        ''' </summary>
        Public Shared Function GetCrfFilePath(ByVal isServer As Boolean, ByVal subSystemID As String, ByVal subSystemVersion As Integer, ByVal isCommon As Boolean) As String
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Crf") & Path.DirectorySeparatorChar
        End Function

    End Class

End Namespace
