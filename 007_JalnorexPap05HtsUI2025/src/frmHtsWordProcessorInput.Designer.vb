<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsWordProcessorInput
    Inherits frmHtsTreeInputBase3

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnHtsTekiyogakumeisaiInput = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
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
        'pnlBaseTree
        '
        Me.pnlBaseTree.Controls.Add(Me.btnHtsTekiyogakumeisaiInput)
        Me.pnlBaseTree.Controls.SetChildIndex(Me.treBase, 0)
        Me.pnlBaseTree.Controls.SetChildIndex(Me.btnHtsTekiyogakumeisaiInput, 0)
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.SF1Enabled = False
        Me.uclBaseFunction.SF1KeyText = ""
        '
        'btnHtsTekiyogakumeisaiInput
        '
        Me.btnHtsTekiyogakumeisaiInput.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHtsTekiyogakumeisaiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsTekiyogakumeisaiInput.ExecuteEnterClick = False
        Me.btnHtsTekiyogakumeisaiInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsTekiyogakumeisaiInput.Location = New System.Drawing.Point(26, 536)
        Me.btnHtsTekiyogakumeisaiInput.MoveShiftEnter = True
        Me.btnHtsTekiyogakumeisaiInput.Name = "btnHtsTekiyogakumeisaiInput"
        Me.btnHtsTekiyogakumeisaiInput.Size = New System.Drawing.Size(89, 32)
        Me.btnHtsTekiyogakumeisaiInput.TabIndex = 3
        Me.btnHtsTekiyogakumeisaiInput.TabStop = False
        Me.btnHtsTekiyogakumeisaiInput.Text = "適用額明細書"
        Me.btnHtsTekiyogakumeisaiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsWordProcessorInput
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmHtsWordProcessorInput"
        Me.Text = "申告書入力（ワープロ形式）"
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnHtsTekiyogakumeisaiInput As Jalnorex.Pap05.Framework.UI.JalnorexButton
End Class
