Imports System.Configuration
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>The suite's user support ("Yurikago"): the online manual of the running sub system.</summary>
    Public Class YurikagoUtil

        ''' <summary>Opens the online manual of the sub system of userContext (setting OnlineManualUrl, {0} = sub system, {1} = version).</summary>
        Public Sub onLineManual(ByVal userContext As UserContextData)
            Dim url As String = ConfigurationManager.AppSettings("OnlineManualUrl")
            If String.IsNullOrEmpty(url) Then
                UIUtil.ShowInfomationMessage("オンラインマニュアルの場所が設定されていません。")
                Return
            End If
            Process.Start(String.Format(url, userContext.SubSystemID, userContext.SubSystemVersion))
        End Sub

    End Class

End Namespace
