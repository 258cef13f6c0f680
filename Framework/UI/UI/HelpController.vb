Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>Shows the topics of the help files.</summary>
    Public Class HelpController

        Public Shared ReadOnly Property Instance As New HelpController()

        ''' <summary>Shows topic of the help file helpFile over parent.</summary>
        Public Sub ShowHelp(ByVal parent As Control, ByVal helpFile As String, ByVal topic As String)
            If Not System.IO.File.Exists(helpFile) Then
                UIUtil.ShowInfomationMessage(String.Format("ヘルプ {0} がありません。", helpFile))
                Return
            End If
            Help.ShowHelp(parent, helpFile, HelpNavigator.Topic, topic)
        End Sub

    End Class

End Namespace
