Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsBasicTreePageBase
    Inherits TreePageBase2

    Private components As System.ComponentModel.IContainer

    #Region "Dispose"

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(disposing)
    End Sub

    #End Region

    #Region "Windows フォーム デザイナで生成されたコード"

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    #End Region

End Class
