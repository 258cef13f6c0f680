Imports System.IO

Namespace Pap05.Framework.UI

    ''' <summary>Folders of the program's files.</summary>
    Public Class PathInfo

        ''' <summary>The folder of the help files (Help beside the program), ending with a separator. This program has one help folder for local and server use.</summary>
        Public Shared Function GetHelpChmPath(Optional ByVal isServer As Boolean = False) As String
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help") & Path.DirectorySeparatorChar
        End Function

    End Class

End Namespace
