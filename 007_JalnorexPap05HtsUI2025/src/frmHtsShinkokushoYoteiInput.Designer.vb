Imports System.ComponentModel

Partial Class frmHtsShinkokushoYoteiInput
    Inherits frmHtsShinkokushoYoteiInputTreeInputBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents UclHtsHeader1 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Me.UclHtsHeader1 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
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
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.SF1KeyText = "分割表示"
        '
        'treBase
        '
        Me.treBase.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.treBase.NodeConnectorColor = System.Drawing.SystemColors.ControlDark
        override1.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = override1
        '
        'pnlBaseUser1
        '
        Me.pnlBaseUser1.Location = New System.Drawing.Point(0, 0)
        '
        'pnlBaseUser2
        '
        Me.pnlBaseUser2.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaseUser2.Size = New System.Drawing.Size(1016, 0)
        '
        'UclHtsHeader1
        '
        Me.UclHtsHeader1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UclHtsHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader1.Location = New System.Drawing.Point(855, 38)
        Me.UclHtsHeader1.Name = "UclHtsHeader1"
        Me.UclHtsHeader1.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader1.TabIndex = 8
        '
        'frmHtsShinkokushoYoteiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.UclHtsHeader1)
        Me.Name = "frmHtsShinkokushoYoteiInput"
        Me.Text = "予定申告書入力"
        Me.Controls.SetChildIndex(Me.pnlBaseUser1, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseUser2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseTree, 0)
        Me.Controls.SetChildIndex(Me.treBaseSplitter, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseFixedArea, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseApp, 0)
        Me.Controls.SetChildIndex(Me.UclHtsHeader1, 0)
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
