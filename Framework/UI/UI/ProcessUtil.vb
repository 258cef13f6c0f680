Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>Opens files with the program the system gives them (an exported workbook, a format file).</summary>
    Public NotInheritable Class ProcessUtil

        ''' <summary>Opens filePath; with wait the caller waits until that program ends. A failure is shown over owner.</summary>
        Public Shared Sub RunFile(ByVal filePath As String, ByVal owner As IWin32Window, ByVal wait As Boolean)
            Try
                Using started As Process = Process.Start(filePath)
                    If wait AndAlso started IsNot Nothing Then started.WaitForExit()
                End Using
            Catch ex As System.ComponentModel.Win32Exception
                MessageBox.Show(owner, String.Format("{0} を開けませんでした。{1}{2}", filePath, Environment.NewLine, ex.Message), Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End Sub

    End Class

End Namespace
