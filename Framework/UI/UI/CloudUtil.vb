Imports System.Configuration
Imports System.IO

Namespace Pap05.Framework.UI

    ''' <summary>The file store of the suite's cloud edition: the folder of setting CloudStorePath, keyed by file name.</summary>
    Public Class CloudUtil

        Public Function CloudFileExists(ByVal filePath As String) As Boolean
            Return File.Exists(StorePath(filePath))
        End Function

        ''' <summary>Copies the stored file into the temporary folder and returns the copy's path.</summary>
        Public Function FileDownload(ByVal filePath As String) As String
            Dim local As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(filePath))
            File.Copy(StorePath(filePath), local, True)
            Return local
        End Function

        Private Shared Function StorePath(ByVal filePath As String) As String
            Return Path.Combine(ConfigurationManager.AppSettings("CloudStorePath"), Path.GetFileName(filePath))
        End Function

    End Class

End Namespace
