Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle

Partial Class frmHtsB16x07
    Inherits frmHtsTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlScroll As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents dgdGenkaShokyaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo08 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlTotalLabel As Framework.UI.JalnorexPanel
    Friend WithEvents txtKagakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents guiShurui As Framework.UI.JalnorexGuide
    Friend WithEvents guiKouzou As Framework.UI.JalnorexGuide
    Friend WithEvents shtGenkaShokyaku As Framework.UI.JalnorexSheetEx

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim sheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB16x07))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlScroll = New Framework.UI.JalnorexPanel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKagakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdGenkaShokyaku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtGenkaShokyaku = New Framework.UI.JalnorexSheetEx()
        Me.pnlTotalLabel = New Framework.UI.JalnorexPanel()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.grpKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.guiShurui = New Framework.UI.JalnorexGuide(Me.components)
        Me.guiKouzou = New Framework.UI.JalnorexGuide(Me.components)
        Me.pnlScroll.SuspendLayout()
        CType(Me.txtKagakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdGenkaShokyaku.SuspendLayout()
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTotalLabel.SuspendLayout()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(563, 16)
        Me.lblTitle.TabIndex = 977
        Me.lblTitle.Text = "別表十六(七)　少額減価償却資産の取得価額の損金算入の特例に関する明細書"
        '
        'pnlScroll
        '
        Me.pnlScroll.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlScroll.Controls.Add(Me.JalnorexLine3)
        Me.pnlScroll.Controls.Add(Me.txtKagakuTotal)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine2)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine4)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine1)
        Me.pnlScroll.Controls.Add(Me.dgdGenkaShokyaku)
        Me.pnlScroll.Controls.Add(Me.pnlTotalLabel)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(808, 337)
        Me.pnlScroll.TabIndex = 0
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 336)
        Me.JalnorexLine3.TabIndex = 1195
        Me.JalnorexLine3.TabStop = False
        '
        'txtKagakuTotal
        '
        Me.txtKagakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKagakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKagakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKagakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKagakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKagakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKagakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKagakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKagakuTotal.Location = New System.Drawing.Point(644, 300)
        Me.txtKagakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKagakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKagakuTotal.Name = "txtKagakuTotal"
        Me.txtKagakuTotal.ReadOnly = True
        Me.txtKagakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKagakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKagakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKagakuTotal.TabIndex = 0
        Me.txtKagakuTotal.TabStop = False
        Me.txtKagakuTotal.Value = Nothing
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 335)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine2.TabIndex = 1198
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(806, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 336)
        Me.JalnorexLine4.TabIndex = 1197
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine1.TabIndex = 1192
        Me.JalnorexLine1.TabStop = False
        '
        'dgdGenkaShokyaku
        '
        Me.dgdGenkaShokyaku.AllowTabsResize = False
        Me.dgdGenkaShokyaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGenkaShokyaku.Controls.Add(Me.shtGenkaShokyaku)
        Me.dgdGenkaShokyaku.KeepHighlighted = False
        Me.dgdGenkaShokyaku.Location = New System.Drawing.Point(0, 0)
        Me.dgdGenkaShokyaku.Name = "dgdGenkaShokyaku"
        Me.dgdGenkaShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdGenkaShokyaku.ShowTabs = False
        Me.dgdGenkaShokyaku.Size = New System.Drawing.Size(808, 284)
        Me.dgdGenkaShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenkaShokyaku.TabIndex = 0
        '
        'shtGenkaShokyaku
        '
        Me.shtGenkaShokyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGenkaShokyaku.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.shtGenkaShokyaku.Data = CType(resources.GetObject("shtGenkaShokyaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGenkaShokyaku.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Something
        Me.shtGenkaShokyaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGenkaShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.shtGenkaShokyaku.Name = "shtGenkaShokyaku"
        Me.shtGenkaShokyaku.Size = New System.Drawing.Size(806, 265)
        Me.shtGenkaShokyaku.TabIndex = 1
        Me.shtGenkaShokyaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlTotalLabel
        '
        Me.pnlTotalLabel.Controls.Add(Me.JalnorexLine6)
        Me.pnlTotalLabel.Controls.Add(Me.JalnorexLine5)
        Me.pnlTotalLabel.Controls.Add(Me.lblTotal2)
        Me.pnlTotalLabel.Controls.Add(Me.lblTotal1)
        Me.pnlTotalLabel.Controls.Add(Me.lblNo08)
        Me.pnlTotalLabel.Location = New System.Drawing.Point(0, 283)
        Me.pnlTotalLabel.Name = "pnlTotalLabel"
        Me.pnlTotalLabel.Size = New System.Drawing.Size(596, 53)
        Me.pnlTotalLabel.TabIndex = 1206
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(592, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine6.TabIndex = 1206
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(572, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 68)
        Me.JalnorexLine5.TabIndex = 1205
        Me.JalnorexLine5.TabStop = False
        '
        'lblTotal2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTotal2.Appearance = Appearance1
        Me.lblTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblTotal2.JustifyPaddingLeft = 5
        Me.lblTotal2.JustifyPaddingRight = 5
        Me.lblTotal2.Location = New System.Drawing.Point(0, 28)
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.Size = New System.Drawing.Size(572, 24)
        Me.lblTotal2.TabIndex = 1204
        Me.lblTotal2.Text = "（　（７）の計　）"
        '
        'lblTotal1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTotal1.Appearance = Appearance3
        Me.lblTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblTotal1.JustifyFull = True
        Me.lblTotal1.JustifyPaddingLeft = 5
        Me.lblTotal1.JustifyPaddingRight = 5
        Me.lblTotal1.Location = New System.Drawing.Point(0, 0)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(572, 28)
        Me.lblTotal1.TabIndex = 1203
        Me.lblTotal1.Text = "　当期の少額減価償却資産の取得価額の合計額　"
        '
        'lblNo08
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNo08.Appearance = Appearance4
        Me.lblNo08.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblNo08.JustifyFull = True
        Me.lblNo08.JustifyPaddingLeft = 5
        Me.lblNo08.JustifyPaddingRight = 5
        Me.lblNo08.Location = New System.Drawing.Point(572, 0)
        Me.lblNo08.Name = "lblNo08"
        Me.lblNo08.Size = New System.Drawing.Size(20, 52)
        Me.lblNo08.TabIndex = 1204
        Me.lblNo08.Text = "8"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance2
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 979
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
        'frmHtsB16x07
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB16x07"
        Me.ReportClassName = New String() {"HtsB16x07Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlScroll.ResumeLayout(False)
        CType(Me.txtKagakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdGenkaShokyaku.ResumeLayout(False)
        CType(Me.shtGenkaShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTotalLabel.ResumeLayout(False)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
