Partial Class frmHtsTreePageBase
    Inherits Framework.UI.TreePageBase2

    ''' <summary>
    ''' デストラクタ
    ''' </summary>
    ''' <remarks>デザイナで配置した部品の開放処理もここに記載されています。</remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then

            If Not (components Is Nothing) Then
                components.Dispose()
            End If

        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows フォーム デザイナーで生成されたプログラム "

    ' メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーで変更できます。    
    ' コード エディターを使用して変更しないでください。
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 87
        '
        'frmTstTreePageBase
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), System.Int32), CType(CType(242, Byte), System.Int32), CType(CType(242, Byte), System.Int32))
        Me.Name = "frmTstTreePageBase"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
