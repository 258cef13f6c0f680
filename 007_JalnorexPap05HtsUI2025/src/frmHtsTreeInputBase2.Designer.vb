Partial Public Class frmHtsTreeInputBase2

	'フォームがコンポーネントをクリーンアップするために dispose をオーバーライドします
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

       'Windows フォーム デザイナで必要です。
       Private components As System.ComponentModel.IContainer

       'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
       'Windows フォーム デザイナを使用して変更できます。  
       'コード エディタを使って変更しないでください。
       <System.Diagnostics.DebuggerStepThrough()> _
       Private Sub InitializeComponent()
           Me.pnlBaseFixedArea.SuspendLayout()
           CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.pnlBaseTree.SuspendLayout()
           CType(Me.treBase, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.SuspendLayout()
           '
           'JalnorexGroupBox1
           '
           Me.JalnorexGroupBox1.ContentPadding.Bottom = 3
           Me.JalnorexGroupBox1.ContentPadding.Left = 3
           Me.JalnorexGroupBox1.ContentPadding.Right = 3
           Me.JalnorexGroupBox1.ContentPadding.Top = 3
           '
           'frmHtsTreeInputBase2
           '
           Me.ClientSize = New System.Drawing.Size(1016, 696)
           Me.Name = "frmHtsTreeInputBase2"
           Me.Text = "frmHtsTreeInputBase"
           Me.pnlBaseFixedArea.ResumeLayout(False)
           CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
           Me.pnlBaseTree.ResumeLayout(False)
           CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
           Me.ResumeLayout(False)

       End Sub

End Class
