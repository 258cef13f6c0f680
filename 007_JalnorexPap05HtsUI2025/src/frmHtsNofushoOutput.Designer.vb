<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsNofushoOutput
    Inherits frmHtsTreeInputBase2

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

    Friend WithEvents UclHtsHeader1 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraTreeNode1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim UltraTreeNode2 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode3 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override2 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode4 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override3 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode5 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override4 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode6 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override5 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode7 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override6 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode8 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim _Override7 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim _Override8 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Me.UclHtsHeader1 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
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
        'treBase
        '
        Me.treBase.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.treBase.NodeConnectorColor = System.Drawing.SystemColors.ControlDark
        UltraTreeNode1.Key = "Nofusho"
        UltraTreeNode2.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode2.Key = "frmHtsNofushoInfo"
        _Override1.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode2.Override = _Override1
        UltraTreeNode2.Tag = "frmHtsNofushoInfo,,"
        UltraTreeNode2.Text = "納付書共通情報"
        UltraTreeNode3.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode3.Key = "frmHtsNofushoDofukenInput"
        _Override2.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode3.Override = _Override2
        UltraTreeNode3.Tag = "frmHtsNofushoDofukenInput,,txtNofushoNofushoNumber"
        UltraTreeNode3.Text = "法人税"
        UltraTreeNode4.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode4.Key = "frmHtsNofushoChihoHojinZeiInput"
        _Override3.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode4.Override = _Override3
        UltraTreeNode4.Tag = "frmHtsNofushoChihoHojinZeiInput"
        UltraTreeNode4.Text = "地方法人税"
        UltraTreeNode5.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode5.Key = "frmHtsNofushoDofukenKakuteiInput"
        _Override4.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode5.Override = _Override4
        UltraTreeNode5.Tag = "frmHtsNofushoDofukenKakuteiInput,,shtNofusho"
        UltraTreeNode5.Text = "法人道府県民税・事業税・特別法人事業税・地方法人特別税"
        UltraTreeNode6.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode6.Key = "frmHtsNofushoShichosonInput"
        _Override5.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode6.Override = _Override5
        UltraTreeNode6.Tag = "frmHtsNofushoShichosonInput,,shtNofushoShichoson"
        UltraTreeNode6.Text = "法人市町村民税"
        UltraTreeNode7.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode7.Key = "frmHtsYoteiNofushoDofukenKakuteiInput"
        _Override6.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode7.Override = _Override6
        UltraTreeNode7.Tag = "frmHtsYoteiNofushoDofukenKakuteiInput,,shtNofusho"
        UltraTreeNode7.Text = "（予定）法人道府県民税・事業税・特別法人事業税・地方法人特別税"
        UltraTreeNode8.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode8.Key = "frmHtsYoteiNofushoShichosonInput" & vbCr & vbLf
        _Override7.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode8.Override = _Override7
        UltraTreeNode8.Tag = "frmHtsYoteiNofushoShichosonInput,,shtYoteiNofushoShichoson"
        UltraTreeNode8.Text = "（予定）法人市町村民税"
        UltraTreeNode1.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode2, UltraTreeNode3, UltraTreeNode4, UltraTreeNode5, UltraTreeNode6, UltraTreeNode7, UltraTreeNode8})
        UltraTreeNode1.Text = "納付書"
        Me.treBase.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode1})
        _Override8.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = _Override8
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
        Me.UclHtsHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader1.Location = New System.Drawing.Point(855, 38)
        Me.UclHtsHeader1.Name = "UclHtsHeader1"
        Me.UclHtsHeader1.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader1.TabIndex = 8
        Me.UclHtsHeader1.TabStop = False
        '
        'frmHtsNofushoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.UclHtsHeader1)
        Me.Name = "frmHtsNofushoOutput"
        Me.Text = "納付書入力・出力"
        Me.Controls.SetChildIndex(Me.pnlBaseUser1, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseUser2, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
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
