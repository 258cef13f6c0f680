Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library.Utility.Utility
Imports Jalnorex.Pap05.Framework.Library.Utility
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Controls
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.FwkConst
Imports Jalnorex.Pap05.Framework.ReportEngine
Imports Jalnorex.Pap05.Framework.Library.Service
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data
Imports Jalnorex.Pap05.Hts.UI.Utility
Imports Jalnorex.Pap05.Hts.UI.Services
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.Win
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.Utility
Imports Jalnorex.Pap05.Hts.UI2025.Services
Imports Jalnorex.Pap05.Hts.UI2024
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB16x04))
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpdGaido = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdGenkaShokyakuGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtGenkaShokyakuGokei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.dgdGenkaShokyaku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtGenkaShokyaku = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlBiko = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.guiKouzou = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdGaido.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.dgdGenkaShokyakuGokei.SuspendLayout()
        CType(Me.shtGenkaShokyakuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdGenkaShokyaku.SuspendLayout()
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBiko.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 3
        '
        'gpdGaido
        '
        Me.gpdGaido.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpdGaido.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpdGaido.Controls.Add(Me.lblKoteiGuide)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpdGaido.HeaderAppearance = Appearance2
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
        Me.lblTitle.Text = "別表十六(四)　リース期間定額法による償却額の計算に関する明細書"
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine2)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine4)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine1)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine3)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyakuGokei)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyaku)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(823, 372)
        Me.pnlScroll.TabIndex = 0
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 365)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine2.TabIndex = 1194
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide_T
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(818, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 367)
        Me.JalnorexLine4.TabIndex = 1197
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine1.TabIndex = 1192
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide_T
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 366)
        Me.JalnorexLine3.TabIndex = 1195
        Me.JalnorexLine3.TabStop = False
        '
        'dgdGenkaShokyakuGokei
        '
        Me.dgdGenkaShokyakuGokei.AllowTabsResize = False
        Me.dgdGenkaShokyakuGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGenkaShokyakuGokei.Controls.Add(Me.shtGenkaShokyakuGokei)
        Me.dgdGenkaShokyakuGokei.KeepHighlighted = False
        Me.dgdGenkaShokyakuGokei.Location = New System.Drawing.Point(662, 1)
        Me.dgdGenkaShokyakuGokei.Name = "dgdGenkaShokyakuGokei"
        Me.dgdGenkaShokyakuGokei.ShowTabs = False
        Me.dgdGenkaShokyakuGokei.Size = New System.Drawing.Size(157, 365)
        Me.dgdGenkaShokyakuGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyakuGokei.TabIndex = 1191
        '
        'shtGenkaShokyakuGokei
        '
        Me.shtGenkaShokyakuGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGenkaShokyakuGokei.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtGenkaShokyakuGokei.Data = CType(resources.GetObject("shtGenkaShokyakuGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyakuGokei.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Down
        Me.shtGenkaShokyakuGokei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.ShiteiSeigen
        Me.shtGenkaShokyakuGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyakuGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyakuGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyakuGokei.Name = "shtGenkaShokyakuGokei"
        Me.shtGenkaShokyakuGokei.Size = New System.Drawing.Size(138, 346)
        Me.shtGenkaShokyakuGokei.TabIndex = 1
        Me.shtGenkaShokyakuGokei.TabStop = False
        Me.shtGenkaShokyakuGokei.ToolTipDisplayPositionLowerRate = 0D
        '
        'dgdGenkaShokyaku
        '
        Me.dgdGenkaShokyaku.AllowTabsResize = False
        Me.dgdGenkaShokyaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGenkaShokyaku.Controls.Add(Me.shtGenkaShokyaku)
        Me.dgdGenkaShokyaku.KeepHighlighted = False
        Me.dgdGenkaShokyaku.Location = New System.Drawing.Point(0, 1)
        Me.dgdGenkaShokyaku.Name = "dgdGenkaShokyaku"
        Me.dgdGenkaShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdGenkaShokyaku.ShowTabs = False
        Me.dgdGenkaShokyaku.Size = New System.Drawing.Size(666, 365)
        Me.dgdGenkaShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyaku.TabIndex = 1196
        '
        'shtGenkaShokyaku
        '
        Me.shtGenkaShokyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGenkaShokyaku.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtGenkaShokyaku.Data = CType(resources.GetObject("shtGenkaShokyaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyaku.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Down
        Me.shtGenkaShokyaku.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.ShiteiSeigen
        Me.shtGenkaShokyaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyaku.Name = "shtGenkaShokyaku"
        Me.shtGenkaShokyaku.Size = New System.Drawing.Size(664, 346)
        Me.shtGenkaShokyaku.TabIndex = 0
        Me.shtGenkaShokyaku.ToolTipDisplayPositionLowerRate = 0D
        '
        'lblBiko
        '
        Appearance3.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.lblBiko.Appearance = Appearance3
        Me.lblBiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblBiko.JustifyFull = True
        Me.lblBiko.JustifyPaddingLeft = 5
        Me.lblBiko.JustifyPaddingRight = 5
        Me.lblBiko.Location = New System.Drawing.Point(49, 15)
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
        Me.pnlBiko.Location = New System.Drawing.Point(4, 424)
        Me.pnlBiko.Name = "pnlBiko"
        Me.pnlBiko.Size = New System.Drawing.Size(823, 48)
        Me.pnlBiko.TabIndex = 1
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.PhrasePrediction
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(281, 6)
        Me.txtBiko.MaxLength = 60
        Me.txtBiko.MaxRow = 2
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(428, 34)
        Me.txtBiko.TabIndex = 2
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide_T
        Me.JalnorexLine10.Location = New System.Drawing.Point(271, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine10.TabIndex = 1207
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide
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
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleSurround
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(820, 46)
        Me.JalnorexLine11.TabIndex = 1208
        Me.JalnorexLine11.TabStop = False
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'guiKouzou
        '
        Me.guiKouzou.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.guiKouzou.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiKouzou.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKouzou.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKouzou.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKouzou.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsB16x04
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlBiko)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpdGaido)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "frmHtsB16x04"
        Me.ReportClassName = New String() {"HtsB16x04Edit"}
        Me.Controls.SetChildIndex(Me.gpdGaido, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.pnlBiko, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdGaido.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        Me.dgdGenkaShokyakuGokei.ResumeLayout(False)
        CType(Me.shtGenkaShokyakuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdGenkaShokyaku.ResumeLayout(False)
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBiko.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region " プロパティ "

    ''' <summary>
    ''' Typed view of the inherited HtsData. The cast runs again on each read, so the property keeps
    ''' no state of its own and always reflects the current HtsData object.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException if HtsData is not this type.
            Return CType(HtsData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region " ページ遷移-次ページ"

    ''' <summary>
    ''' ページ遷移-次ページ
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' PageCheck, PageSave and SetF9KeyDisable all run inside this Try, so an exception from
        ' any of them ends in the Catch. The normal path reaches End Function with no explicit
        ' Return, so Visual Basic returns the default False. True comes back only from a True
        ' PageCheck or from the Catch.
        Try

            'データチェック
            If PageCheck() Then
                ' When PageCheck returns True, return True at once, so PageSave and the F9 setting
                ' are skipped for this page move.
                Return True
            End If

            ' Saves only after PageCheck returns False; SetF9KeyDisable runs only if PageSave does
            ' not throw.
            PageSave()

            'F9無効設定
            SetF9KeyDisable()


        Catch oExcept As Exception

            ' After the message the function returns True, the same value as a failed PageCheck,
            ' so the page move does not go on.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(oExcept.Message, oExcept), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            ' The exception is handled here and not rethrown, so callers of PageBeforeSelect see
            ' only the Boolean result and never the exception itself.
            Return True

        End Try

    End Function

#End Region

End Class
