Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB16x01))
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Appearance2 = New Infragistics.Win.Appearance
        Me.gpdGaido = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdGenkaShokyakuGokei = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtGenkaShokyakuGokei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.dgdGenkaShokyaku = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtGenkaShokyaku = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.hsbGenkaShokyaku = New Jalnorex.Pap05.Framework.UI.JalnorexScrollBar
        Me.lblBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlBiko = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.guiKouzou = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdGaido.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.dgdGenkaShokyakuGokei.SuspendLayout()
        CType(Me.shtGenkaShokyakuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdGenkaShokyaku.SuspendLayout()
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hsbGenkaShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBiko.SuspendLayout()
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
        Me.lblTitle.Size = New System.Drawing.Size(716, 24)
        Me.lblTitle.TabIndex = 126
        Me.lblTitle.Text = "別表十六(一)　旧定額法又は定額法による減価償却資産の償却額の計算に関する明細書"
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.JalnorexLine2)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyakuGokei)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyaku)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine1)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine4)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine3)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.pnlScroll.Size = New System.Drawing.Size(821, 395)
        Me.pnlScroll.TabIndex = 0
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Solid_Single
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 388)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine2.TabIndex = 1194
        Me.JalnorexLine2.TabStop = False
        '
        'dgdGenkaShokyakuGokei
        '
        Me.dgdGenkaShokyakuGokei.AllowTabsResize = False
        Me.dgdGenkaShokyakuGokei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdGenkaShokyakuGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGenkaShokyakuGokei.Controls.Add(Me.shtGenkaShokyakuGokei)
        Me.dgdGenkaShokyakuGokei.KeepHighlighted = False
        Me.dgdGenkaShokyakuGokei.Location = New System.Drawing.Point(664, 1)
        Me.dgdGenkaShokyakuGokei.Name = "dgdGenkaShokyakuGokei"
        Me.dgdGenkaShokyakuGokei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdGenkaShokyakuGokei.ShowTabs = False
        Me.dgdGenkaShokyakuGokei.Size = New System.Drawing.Size(156, 388)
        Me.dgdGenkaShokyakuGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyakuGokei.TabIndex = 1191
        '
        'shtGenkaShokyakuGokei
        '
        Me.shtGenkaShokyakuGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        SheetToolTipDataCollection1.Id = Nothing
        SheetToolTipDataCollection1.ToolTipDataList = Nothing
        Me.shtGenkaShokyakuGokei.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtGenkaShokyakuGokei.Data = CType(resources.GetObject("shtGenkaShokyakuGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyakuGokei.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtGenkaShokyakuGokei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtGenkaShokyakuGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyakuGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyakuGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyakuGokei.Name = "shtGenkaShokyakuGokei"
        Me.shtGenkaShokyakuGokei.Size = New System.Drawing.Size(137, 386)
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
        Me.dgdGenkaShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.dgdGenkaShokyaku.Name = "dgdGenkaShokyaku"
        Me.dgdGenkaShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdGenkaShokyaku.ShowTabs = False
        Me.dgdGenkaShokyaku.Size = New System.Drawing.Size(665, 388)
        Me.dgdGenkaShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyaku.TabIndex = 1198
        '
        'shtGenkaShokyaku
        '
        Me.shtGenkaShokyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        SheetToolTipDataCollection2.Id = Nothing
        SheetToolTipDataCollection2.ToolTipDataList = Nothing
        Me.shtGenkaShokyaku.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtGenkaShokyaku.Data = CType(resources.GetObject("shtGenkaShokyaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyaku.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtGenkaShokyaku.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtGenkaShokyaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyaku.Name = "shtGenkaShokyaku"
        Me.shtGenkaShokyaku.Size = New System.Drawing.Size(663, 386)
        Me.shtGenkaShokyaku.TabIndex = 0
        Me.shtGenkaShokyaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Solid_Single
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine1.TabIndex = 1192
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_Solid_Single
        Me.JalnorexLine4.Location = New System.Drawing.Point(820, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 390)
        Me.JalnorexLine4.TabIndex = 1197
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_Solid_Single
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 390)
        Me.JalnorexLine3.TabIndex = 1195
        Me.JalnorexLine3.TabStop = False
        '
        'hsbGenkaShokyaku
        '
        Me.hsbGenkaShokyaku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hsbGenkaShokyaku.AutoSize = True
        Me.hsbGenkaShokyaku.Location = New System.Drawing.Point(275, 422)
        Me.hsbGenkaShokyaku.Name = "hsbGenkaShokyaku"
        Me.hsbGenkaShokyaku.NonAutoSize = New System.Drawing.Size(395, 17)
        Me.hsbGenkaShokyaku.Size = New System.Drawing.Size(394, 17)
        Me.hsbGenkaShokyaku.TabIndex = 127
        '
        'lblBiko
        '
        Appearance2.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.lblBiko.Appearance = Appearance2
        Me.lblBiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblBiko.JustifyFull = True
        Me.lblBiko.JustifyPaddingLeft = 5
        Me.lblBiko.JustifyPaddingRight = 5
        Me.lblBiko.Location = New System.Drawing.Point(48, 15)
        Me.lblBiko.Name = "lblBiko"
        Me.lblBiko.Size = New System.Drawing.Size(173, 16)
        Me.lblBiko.TabIndex = 1201
        Me.lblBiko.Text = "自由入力"
        '
        'pnlBiko
        '
        Me.pnlBiko.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBiko.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBiko.Controls.Add(Me.lblBiko)
        Me.pnlBiko.Controls.Add(Me.txtBiko)
        Me.pnlBiko.Controls.Add(Me.JalnorexLine10)
        Me.pnlBiko.Controls.Add(Me.JalnorexLine8)
        Me.pnlBiko.Controls.Add(Me.JalnorexLine11)
        Me.pnlBiko.Location = New System.Drawing.Point(4, 456)
        Me.pnlBiko.Name = "pnlBiko"
        Me.pnlBiko.Size = New System.Drawing.Size(821, 48)
        Me.pnlBiko.TabIndex = 1
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(275, 6)
        Me.txtBiko.MaxLength = 60
        Me.txtBiko.MaxRow = 2
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtBiko.Size = New System.Drawing.Size(428, 34)
        Me.txtBiko.TabIndex = 2
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_Solid_Single
        Me.JalnorexLine10.Location = New System.Drawing.Point(265, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine10.TabIndex = 1207
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Solid_Single
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, -40)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine8.TabIndex = 1205
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(820, 46)
        Me.JalnorexLine11.TabIndex = 1208
        Me.JalnorexLine11.TabStop = False
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.Left
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'guiKouzou
        '
        Me.guiKouzou.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.Left
        Me.guiKouzou.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiKouzou.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKouzou.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKouzou.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKouzou.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsB16x01
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.hsbGenkaShokyaku)
        Me.Controls.Add(Me.pnlBiko)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpdGaido)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "frmHtsB16x01"
        Me.ReportClassName = New String() {"HtsB16x01Edit"}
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
        CType(Me.hsbGenkaShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBiko.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
