Partial Public Class frmHtsNoufuListInput

    'フォームは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Windows フォーム デザイナで必要です。
    ''' </summary>
    ''' <remarks>
    ''' 変更する際は、Windows フォーム デザイナを使用してください。
    '''  コード エディタを使って変更しないでください。
    ''' </remarks>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UclHtsHeader1 As Pap05.Hts.UI2025.uclHtsHeader

    ' メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更してください。 
    ' コード エディタを使用して変更しないでください。 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NofuListNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraTreeNode1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim JigyoListNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override2 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim ShiChouListNode As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim Override3 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Dim Override4 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Me.UclHtsHeader1 = New Pap05.Hts.UI2025.uclHtsHeader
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
        'uclBaseFunction
        '
        Me.uclBaseFunction.F5KeyText = "上書切替"
        Me.uclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        Me.uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'treBase
        '
        NofuListNode.Key = "NofuList"
        UltraTreeNode1.CheckedState = System.Windows.Forms.CheckState.Checked
        UltraTreeNode1.Key = "frmHtsNoufuList"
        Override1.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        UltraTreeNode1.Override = Override1
        UltraTreeNode1.Text = "納付税額一覧表"
        JigyoListNode.CheckedState = System.Windows.Forms.CheckState.Checked
        JigyoListNode.Key = "frmHtsJigyoList"
        Override2.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        JigyoListNode.Override = Override2
        JigyoListNode.Text = "事業税・道府県民税の内訳書"
        ShiChouListNode.CheckedState = System.Windows.Forms.CheckState.Checked
        ShiChouListNode.Key = "frmHtsShityoList"
        Override3.NodeStyle = Infragistics.Win.UltraWinTree.NodeStyle.Standard
        ShiChouListNode.Override = Override3
        ShiChouListNode.Tag = "frmHtsShityoList,,txtHojinzeiWarigaku6"
        ShiChouListNode.Text = "市町村民税の内訳明細書"
        NofuListNode.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode1, JigyoListNode, ShiChouListNode})
        NofuListNode.Text = "納付税額一覧表"
        Me.treBase.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {NofuListNode})
        Override4.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = Override4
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
        Me.UclHtsHeader1.TabIndex = 9
        Me.UclHtsHeader1.TabStop = False
        '
        'frmHtsNoufuListInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.UclHtsHeader1)
        Me.Name = "frmHtsNoufuListInput"
        Me.Text = "納付税額一覧表"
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
