Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library

Partial Class frmHtsBasicInfo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsBasicTreeInputBase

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
        Dim UltraTreeNode1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim UltraTreeNode2 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode3 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim Override2 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode4 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim Override3 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode5 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim Override4 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim UltraTreeNode6 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode()
        Dim Override5 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim Override6 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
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
        UltraTreeNode1.Key = "BasicInfo"
        UltraTreeNode2.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode2.Key = "BasicInfoEntry"
        Override1.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode2.Override = Override1
        UltraTreeNode2.Tag = "frmHtsBasicInfoEntry,,"
        UltraTreeNode2.Text = "申告情報"
        UltraTreeNode3.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode3.Key = "Chiho"
        Override2.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode3.Override = Override2
        UltraTreeNode3.Tag = "frmHtsChiho"
        UltraTreeNode3.Text = "地方税"
        UltraTreeNode4.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode4.Key = "BeppyoRelation"
        Override3.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode4.Override = Override3
        UltraTreeNode4.Tag = "frmHtsBeppyoRelation,,"
        UltraTreeNode4.Text = "帳表別設定　別表間の連動"
        UltraTreeNode5.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode5.Key = "BeppyoRelationTenki"
        Override4.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode5.Override = Override4
        UltraTreeNode5.Tag = "frmHtsBeppyoRelationTenki,,"
        UltraTreeNode5.Text = "自動転記機能　別表間の連動"
        UltraTreeNode6.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode6.Key = "KaisanSeisan"
        Override5.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode6.Override = Override5
        UltraTreeNode6.Tag = "frmHtsKaisanSeisan"
        UltraTreeNode6.Text = "解散・清算"
        UltraTreeNode1.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode2, UltraTreeNode3, UltraTreeNode4, UltraTreeNode5, UltraTreeNode6})
        UltraTreeNode1.Text = "基本情報登録・訂正"
        Me.treBase.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode1})
        Override6.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = Override6
        '
        'frmHtsBasicInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmHtsBasicInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "基本情報登録・訂正"
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
