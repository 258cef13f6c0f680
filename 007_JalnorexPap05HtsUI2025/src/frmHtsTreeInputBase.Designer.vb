Partial Public Class frmHtsTreeInputBase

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
		Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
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
		'chkBaseMoveItem
		'
		Me.chkBaseMoveItem.Checked = True
		Me.chkBaseMoveItem.CheckState = System.Windows.Forms.CheckState.Checked
		'
		'uclBaseFunction
		'
		Me.uclBaseFunction.F9Enabled = False
		Me.uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
		'
		'treBase
		'
		Override1.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
		Me.treBase.Override = Override1
		'
		'frmHtsTreeInputBase
		'
           Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
           Me.ClientSize = New System.Drawing.Size(1016, 696)
           Me.IsExpansion = True
		Me.MaxInstancePage = 5
           Me.Name = "frmHtsTreeInputBase"
           Me.Text = ""
		Me.pnlBaseFixedArea.ResumeLayout(False)
		CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlBaseTree.ResumeLayout(False)
		CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
