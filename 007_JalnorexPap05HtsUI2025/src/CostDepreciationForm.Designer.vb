Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.FwkJpnCalendar
Imports Jalnorex.Pap05.Framework.Data.FwkDbOperator
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.JalnorexBaseForm
Imports Jalnorex.Pap05.Framework.UI.JalnorexEditableBaseForm
Imports Jalnorex.Pap05.Framework.UI.FwkControlStyle
Imports Jalnorex.Pap05.Framework.UI.ProgressForm
Imports Jalnorex.Pap05.Framework.UI.JalnorexReportEngine.JalnorexReportEngineForPrint
Imports Jalnorex.Pap05.Framework.UI.WorkBookSheetUtility
Imports Jalnorex.Pap05.Framework.Library.MessageUtility
Imports Jalnorex.Pap05.Framework.Library.ApplicationFileUtility
Imports Jalnorex.Pap05.Framework.Library.ControlUtility
Imports Jalnorex.Pap05.Framework.Library.CommonUtility
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data.FwkDataFormat
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsEnum
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Jalnorex.Pap05.Framework.Data.FwkDaoCommandBase

Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB16x02))
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpdGaido = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdGenkaShokyakuGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtGenkaShokyakuGokei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.dgdGenkaShokyaku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtGenkaShokyaku = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.pnlBiko = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.KouzouGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.hsbGenkaShokyaku = New Jalnorex.Pap05.Framework.UI.JalnorexScrollBar()
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdGaido.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.dgdGenkaShokyakuGokei.SuspendLayout()
        CType(Me.shtGenkaShokyakuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdGenkaShokyaku.SuspendLayout()
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBiko.SuspendLayout()
        CType(Me.hsbGenkaShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpdGaido.HeaderAppearance = Appearance18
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
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(632, 16)
        Me.lblTitle.TabIndex = 126
        Me.lblTitle.Text = "別表十六(二)　旧定率法又は定率法による減価償却資産の償却額の計算に関する明細書"
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.JalnorexLine4)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine1)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine2)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine3)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyakuGokei)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyaku)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(828, 392)
        Me.pnlScroll.TabIndex = 0
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(827, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 387)
        Me.JalnorexLine4.TabIndex = 1199
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(827, 2)
        Me.JalnorexLine1.TabIndex = 1195
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 388)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(827, 2)
        Me.JalnorexLine2.TabIndex = 1196
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 390)
        Me.JalnorexLine3.TabIndex = 1197
        Me.JalnorexLine3.TabStop = False
        '
        'dgdGenkaShokyakuGokei
        '
        Me.dgdGenkaShokyakuGokei.AllowTabsResize = False
        Me.dgdGenkaShokyakuGokei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdGenkaShokyakuGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGenkaShokyakuGokei.Controls.Add(Me.shtGenkaShokyakuGokei)
        Me.dgdGenkaShokyakuGokei.KeepHighlighted = False
        Me.dgdGenkaShokyakuGokei.Location = New System.Drawing.Point(675, 0)
        Me.dgdGenkaShokyakuGokei.Name = "dgdGenkaShokyakuGokei"
        Me.dgdGenkaShokyakuGokei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdGenkaShokyakuGokei.ShowTabs = False
        Me.dgdGenkaShokyakuGokei.Size = New System.Drawing.Size(152, 389)
        Me.dgdGenkaShokyakuGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyakuGokei.TabIndex = 1194
        '
        'shtGenkaShokyakuGokei
        '
        Me.shtGenkaShokyakuGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGenkaShokyakuGokei.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtGenkaShokyakuGokei.Data = CType(resources.GetObject("shtGenkaShokyakuGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyakuGokei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtGenkaShokyakuGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyakuGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyakuGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyakuGokei.Name = "shtGenkaShokyakuGokei"
        Me.shtGenkaShokyakuGokei.Size = New System.Drawing.Size(133, 387)
        Me.shtGenkaShokyakuGokei.TabIndex = 1
        Me.shtGenkaShokyakuGokei.TabStop = False
        Me.shtGenkaShokyakuGokei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdGenkaShokyaku
        '
        Me.dgdGenkaShokyaku.AllowTabsResize = False
        Me.dgdGenkaShokyaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdGenkaShokyaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGenkaShokyaku.Controls.Add(Me.shtGenkaShokyaku)
        Me.dgdGenkaShokyaku.KeepHighlighted = False
        Me.dgdGenkaShokyaku.Location = New System.Drawing.Point(0, 0)
        Me.dgdGenkaShokyaku.Name = "dgdGenkaShokyaku"
        Me.dgdGenkaShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdGenkaShokyaku.ShowTabs = False
        Me.dgdGenkaShokyaku.Size = New System.Drawing.Size(680, 389)
        Me.dgdGenkaShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyaku.TabIndex = 1198
        '
        'shtGenkaShokyaku
        '
        Me.shtGenkaShokyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGenkaShokyaku.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtGenkaShokyaku.Data = CType(resources.GetObject("shtGenkaShokyaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyaku.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtGenkaShokyaku.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtGenkaShokyaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyaku.Name = "shtGenkaShokyaku"
        Me.shtGenkaShokyaku.Size = New System.Drawing.Size(678, 387)
        Me.shtGenkaShokyaku.TabIndex = 0
        Me.shtGenkaShokyaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlBiko
        '
        Me.pnlBiko.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBiko.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBiko.Controls.Add(Me.lblBiko)
        Me.pnlBiko.Controls.Add(Me.txtBiko)
        Me.pnlBiko.Controls.Add(Me.JalnorexLine10)
        Me.pnlBiko.Controls.Add(Me.JalnorexLine5)
        Me.pnlBiko.Controls.Add(Me.JalnorexLine11)
        Me.pnlBiko.Location = New System.Drawing.Point(4, 449)
        Me.pnlBiko.Name = "pnlBiko"
        Me.pnlBiko.Size = New System.Drawing.Size(810, 56)
        Me.pnlBiko.TabIndex = 1
        '
        'lblBiko
        '
        Appearance131.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.lblBiko.Appearance = Appearance131
        Me.lblBiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblBiko.JustifyFull = True
        Me.lblBiko.JustifyPaddingLeft = 5
        Me.lblBiko.JustifyPaddingRight = 5
        Me.lblBiko.Location = New System.Drawing.Point(45, 16)
        Me.lblBiko.Name = "lblBiko"
        Me.lblBiko.Size = New System.Drawing.Size(173, 16)
        Me.lblBiko.TabIndex = 1201
        Me.lblBiko.Text = "自由入力"
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(275, 8)
        Me.txtBiko.MaxLength = 60
        Me.txtBiko.MaxRow = 2
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(428, 34)
        Me.txtBiko.TabIndex = 2
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.NoneIcon, 5000, False)
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(266, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine10.TabIndex = 1207
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 448)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(810, 2)
        Me.JalnorexLine5.TabIndex = 1194
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(810, 47)
        Me.JalnorexLine11.TabIndex = 1208
        Me.JalnorexLine11.TabStop = False
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.Standard
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'KouzouGuide
        '
        Me.KouzouGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.Standard
        Me.KouzouGuide.GuideSize = New System.Drawing.Size(280, 336)
        Me.KouzouGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.KouzouGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.KouzouGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.KouzouGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'hsbGenkaShokyaku
        '
        Me.hsbGenkaShokyaku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hsbGenkaShokyaku.AutoSize = True
        Me.hsbGenkaShokyaku.Location = New System.Drawing.Point(286, 422)
        Me.hsbGenkaShokyaku.Name = "hsbGenkaShokyaku"
        Me.hsbGenkaShokyaku.NonAutoSize = New System.Drawing.Size(652, 16)
        Me.hsbGenkaShokyaku.ScrollBarInfo.Enabled = True
        Me.hsbGenkaShokyaku.ScrollBarInfo.LargeChange = 1
        Me.hsbGenkaShokyaku.ScrollBarInfo.SetFocusOnClick = True
        Me.hsbGenkaShokyaku.Size = New System.Drawing.Size(394, 17)
        Me.hsbGenkaShokyaku.TabIndex = 127
        '
        'CostDepreciationForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.hsbGenkaShokyaku)
        Me.Controls.Add(Me.pnlBiko)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpdGaido)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "frmHtsB16x02"
        Me.ReportClassName = New String() {"HtsB16x02Edit"}
        Me.Controls.SetChildIndex(Me.gpdGaido, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.pnlBiko, 0)
        Me.Controls.SetChildIndex(Me.hsbGenkaShokyaku, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdGaido.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        Me.dgdGenkaShokyakuGokei.ResumeLayout(False)
        CType(Me.shtGenkaShokyakuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdGenkaShokyaku.ResumeLayout(False)
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBiko.ResumeLayout(False)
        CType(Me.hsbGenkaShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
