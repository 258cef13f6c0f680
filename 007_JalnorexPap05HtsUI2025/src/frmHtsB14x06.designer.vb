Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

Partial Class frmHtsB14x06
    Inherits frmHtsTreePageBase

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

    Friend WithEvents gpdGaido As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents pnlScroll As JalnorexPanel
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Private WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents guiShurui As JalnorexGuide
    Friend WithEvents JalnorexScrollBar1 As JalnorexScrollBar
    Friend WithEvents dgdSonEkiChoseiGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtSonEkiChoseiGokei As JalnorexSheetEx
    Friend WithEvents dgdSonEkiChosei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents hsbSonEkiChosei As JalnorexScrollBar
    Friend WithEvents guiJiyu As JalnorexGuide
    Friend WithEvents shtSonEkiChosei As JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SheetToolTipDataCollection13 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB14x06))
        Dim SheetToolTipDataCollection14 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpdGaido = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdSonEkiChoseiGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSonEkiChoseiGokei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.dgdSonEkiChosei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSonEkiChosei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.guiJiyu = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.hsbSonEkiChosei = New Jalnorex.Pap05.Framework.UI.JalnorexScrollBar()
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdGaido.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.dgdSonEkiChoseiGokei.SuspendLayout()
        CType(Me.shtSonEkiChoseiGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdSonEkiChosei.SuspendLayout()
        CType(Me.shtSonEkiChosei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hsbSonEkiChosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 2
        '
        'gpdGaido
        '
        Me.gpdGaido.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpdGaido.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpdGaido.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpdGaido.HeaderAppearance = Appearance1
        Me.gpdGaido.Location = New System.Drawing.Point(8, 520)
        Me.gpdGaido.Name = "gpdGaido"
        Me.gpdGaido.Size = New System.Drawing.Size(724, 74)
        Me.gpdGaido.TabIndex = 124
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 127
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(616, 16)
        Me.lblTitle.TabIndex = 126
        Me.lblTitle.Text = "別表十四(六)　完全支配関係がある法人の間の取引の損益の調整に関する明細書"
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine2)
        Me.pnlScroll.Controls.Add(Me.dgdSonEkiChoseiGokei)
        Me.pnlScroll.Controls.Add(Me.dgdSonEkiChosei)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine1)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine3)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine4)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.pnlScroll.Size = New System.Drawing.Size(828, 441)
        Me.pnlScroll.TabIndex = 0
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(2, 439)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine2.TabIndex = 1194
        Me.JalnorexLine2.TabStop = False
        '
        'dgdSonEkiChoseiGokei
        '
        Me.dgdSonEkiChoseiGokei.AllowTabsResize = False
        Me.dgdSonEkiChoseiGokei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdSonEkiChoseiGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdSonEkiChoseiGokei.Controls.Add(Me.shtSonEkiChoseiGokei)
        Me.dgdSonEkiChoseiGokei.KeepHighlighted = False
        Me.dgdSonEkiChoseiGokei.Location = New System.Drawing.Point(670, 1)
        Me.dgdSonEkiChoseiGokei.Name = "dgdSonEkiChoseiGokei"
        Me.dgdSonEkiChoseiGokei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdSonEkiChoseiGokei.ShowTabs = False
        Me.dgdSonEkiChoseiGokei.Size = New System.Drawing.Size(152, 440)
        Me.dgdSonEkiChoseiGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSonEkiChoseiGokei.TabIndex = 1191
        '
        'shtSonEkiChoseiGokei
        '
        Me.shtSonEkiChoseiGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSonEkiChoseiGokei.CustomToolTipInfo = SheetToolTipDataCollection13
        Me.shtSonEkiChoseiGokei.Data = CType(resources.GetObject("shtSonEkiChoseiGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSonEkiChoseiGokei.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.DOWN
        Me.shtSonEkiChoseiGokei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Text
        Me.shtSonEkiChoseiGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSonEkiChoseiGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSonEkiChoseiGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtSonEkiChoseiGokei.Name = "shtSonEkiChoseiGokei"
        Me.shtSonEkiChoseiGokei.Size = New System.Drawing.Size(133, 438)
        Me.shtSonEkiChoseiGokei.TabIndex = 1
        Me.shtSonEkiChoseiGokei.TabStop = False
        Me.shtSonEkiChoseiGokei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdSonEkiChosei
        '
        Me.dgdSonEkiChosei.AllowTabsResize = False
        Me.dgdSonEkiChosei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdSonEkiChosei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdSonEkiChosei.Controls.Add(Me.shtSonEkiChosei)
        Me.dgdSonEkiChosei.KeepHighlighted = False
        Me.dgdSonEkiChosei.Location = New System.Drawing.Point(1, 1)
        Me.dgdSonEkiChosei.Name = "dgdSonEkiChosei"
        Me.dgdSonEkiChosei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdSonEkiChosei.ShowTabs = False
        Me.dgdSonEkiChosei.Size = New System.Drawing.Size(672, 440)
        Me.dgdSonEkiChosei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSonEkiChosei.TabIndex = 1196
        '
        'shtSonEkiChosei
        '
        Me.shtSonEkiChosei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSonEkiChosei.CustomToolTipInfo = SheetToolTipDataCollection14
        Me.shtSonEkiChosei.Data = CType(resources.GetObject("shtSonEkiChosei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSonEkiChosei.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.DOWN
        Me.shtSonEkiChosei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Text
        Me.shtSonEkiChosei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSonEkiChosei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSonEkiChosei.Location = New System.Drawing.Point(1, 1)
        Me.shtSonEkiChosei.Name = "shtSonEkiChosei"
        Me.shtSonEkiChosei.Size = New System.Drawing.Size(670, 438)
        Me.shtSonEkiChosei.TabIndex = 0
        Me.shtSonEkiChosei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine1.TabIndex = 1192
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 441)
        Me.JalnorexLine3.TabIndex = 1195
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(821, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 441)
        Me.JalnorexLine4.TabIndex = 1197
        Me.JalnorexLine4.TabStop = False
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.LeftTop
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'guiJiyu
        '
        Me.guiJiyu.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.LeftTop
        Me.guiJiyu.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiJiyu.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiJiyu.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiJiyu.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiJiyu.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'hsbSonEkiChosei
        '
        Me.hsbSonEkiChosei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hsbSonEkiChosei.AutoSize = True
        Me.hsbSonEkiChosei.Location = New System.Drawing.Point(284, 473)
        Me.hsbSonEkiChosei.Name = "hsbSonEkiChosei"
        Me.hsbSonEkiChosei.NonAutoSize = New System.Drawing.Size(394, 16)
        Me.hsbSonEkiChosei.Size = New System.Drawing.Size(391, 17)
        Me.hsbSonEkiChosei.TabIndex = 1195
        '
        'frmHtsB14x06
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.hsbSonEkiChosei)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpdGaido)
        Me.Controls.Add(Me.pnlScroll)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "frmHtsB14x06"
        Me.ReportClassName = New String() {"HtsB14x06Edit"}
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.gpdGaido, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.hsbSonEkiChosei, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdGaido.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        Me.dgdSonEkiChoseiGokei.ResumeLayout(False)
        CType(Me.shtSonEkiChoseiGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdSonEkiChosei.ResumeLayout(False)
        CType(Me.shtSonEkiChosei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hsbSonEkiChosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
