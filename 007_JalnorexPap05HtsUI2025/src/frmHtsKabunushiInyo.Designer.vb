Partial Class frmHtsKabunushiInyo
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents dgdKomonsakiKabunushi As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblKomonsakiKabunushi As Framework.UI.JalnorexLabel
    Friend WithEvents Schedule2Grid As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents optJoi3imade As Framework.UI.JalnorexRadioButton
    Friend WithEvents opt1inomi As Framework.UI.JalnorexRadioButton
    Friend WithEvents optAll As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbInyoHoshiki As Framework.UI.JalnorexGroupBox
    Friend WithEvents optUwagakiInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTsuikaInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents Schedule2Panel As Framework.UI.JalnorexPanel
    Friend WithEvents picKomonsakiKabunushi As Framework.UI.JalnorexPictureBox
    Friend WithEvents uclBaseHeader As Framework.UI.JalnorexHeaderControl
    Friend WithEvents staKabunushiInyo As Framework.UI.JalnorexStatusBar
    Friend WithEvents uclBaseFunction As Framework.UI.JalnorexFunctionControl
    Friend WithEvents Schedule2Label As Framework.UI.JalnorexLabel
    Friend WithEvents gpbInyoHani As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbInyoKomoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKabushiki As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingaku As Framework.UI.JalnorexRadioButton
    Friend WithEvents shtKomonsakiKabunushi As Framework.UI.JalnorexSheetEx
    Friend WithEvents shtBeppyo2 As Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHtsKabunushiInyo))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclBaseHeader = New Framework.UI.JalnorexHeaderControl
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.dgdKomonsakiKabunushi = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKomonsakiKabunushi = New Framework.UI.JalnorexSheetEx
        Me.staKabunushiInyo = New Framework.UI.JalnorexStatusBar
        Me.uclBaseFunction = New Framework.UI.JalnorexFunctionControl
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomonsakiKabunushi = New Framework.UI.JalnorexLabel
        Me.Schedule2Label = New Framework.UI.JalnorexLabel
        Me.Schedule2Grid = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtBeppyo2 = New Framework.UI.JalnorexSheetEx
        Me.gpbInyoHani = New Framework.UI.JalnorexGroupBox
        Me.optJoi3imade = New Framework.UI.JalnorexRadioButton
        Me.opt1inomi = New Framework.UI.JalnorexRadioButton
        Me.optAll = New Framework.UI.JalnorexRadioButton
        Me.gpbInyoHoshiki = New Framework.UI.JalnorexGroupBox
        Me.optUwagakiInyo = New Framework.UI.JalnorexRadioButton
        Me.optTsuikaInyo = New Framework.UI.JalnorexRadioButton
        Me.Schedule2Panel = New Framework.UI.JalnorexPanel
        Me.picKomonsakiKabunushi = New Framework.UI.JalnorexPictureBox
        Me.gpbInyoKomoku = New Framework.UI.JalnorexGroupBox
        Me.optKingaku = New Framework.UI.JalnorexRadioButton
        Me.optKabushiki = New Framework.UI.JalnorexRadioButton
        Me.dgdKomonsakiKabunushi.SuspendLayout()
        CType(Me.shtKomonsakiKabunushi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.Schedule2Grid.SuspendLayout()
        CType(Me.shtBeppyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbInyoHani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoHani.SuspendLayout()
        CType(Me.gpbInyoHoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoHoshiki.SuspendLayout()
        Me.Schedule2Panel.SuspendLayout()
        CType(Me.gpbInyoKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoKomoku.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.ActiveSubSystem = ""
        Me.uclBaseHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseHeader.BackColor = System.Drawing.Color.White
        Me.uclBaseHeader.ColumnColor = System.Drawing.Color.White
        Me.uclBaseHeader.IsKanendo = False
        Me.uclBaseHeader.KanendoImage = Nothing
        Me.uclBaseHeader.KomonKubun = 1
        Me.uclBaseHeader.KomonName = ""
        Me.uclBaseHeader.KomonNumber = ""
        Me.uclBaseHeader.KubunColor = System.Drawing.Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 0)
        Me.uclBaseHeader.Name = "uclBaseHeader"
        Me.uclBaseHeader.NendoFrom = ""
        Me.uclBaseHeader.NendoTo = ""
        Me.uclBaseHeader.Size = New System.Drawing.Size(1016, 36)
        Me.uclBaseHeader.SubSystemColor = System.Drawing.Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))
        Me.uclBaseHeader.TabIndex = 0
        Me.uclBaseHeader.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(208, 17)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "株主及び同族情報引用"
        '
        'dgdKomonsakiKabunushi
        '
        Me.dgdKomonsakiKabunushi.AllowTabsResize = False
        Me.dgdKomonsakiKabunushi.Controls.Add(Me.shtKomonsakiKabunushi)
        Me.dgdKomonsakiKabunushi.KeepHighlighted = False
        Me.dgdKomonsakiKabunushi.Location = New System.Drawing.Point(37, 99)
        Me.dgdKomonsakiKabunushi.Name = "dgdKomonsakiKabunushi"
        Me.dgdKomonsakiKabunushi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKomonsakiKabunushi.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.dgdKomonsakiKabunushi.ShowTabs = False
        Me.dgdKomonsakiKabunushi.Size = New System.Drawing.Size(307, 442)
        Me.dgdKomonsakiKabunushi.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKomonsakiKabunushi.TabIndex = 1
        '
        'shtKomonsakiKabunushi
        '
        Me.shtKomonsakiKabunushi.Data = CType(resources.GetObject("shtKomonsakiKabunushi.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKomonsakiKabunushi.DisabledBackColor = System.Drawing.SystemColors.GrayText
        Me.shtKomonsakiKabunushi.ExitOnArrows = True
        Me.shtKomonsakiKabunushi.FreezeLine = New GrapeCity.Win.ElTabelle.GridLine(CType(6, GrapeCity.Win.ElTabelle.GridLineStyle), System.Drawing.Color.Empty)
        Me.shtKomonsakiKabunushi.GrayAreaColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(239, Byte), CType(226, Byte))
        Me.shtKomonsakiKabunushi.HelpKind = CType(1, Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind)
        Me.shtKomonsakiKabunushi.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKomonsakiKabunushi.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKomonsakiKabunushi.Location = New System.Drawing.Point(2, 2)
        Me.shtKomonsakiKabunushi.MaxColumns = 3
        Me.shtKomonsakiKabunushi.MaxRows = 20
        Me.shtKomonsakiKabunushi.Name = "shtKomonsakiKabunushi"
        Me.shtKomonsakiKabunushi.Size = New System.Drawing.Size(286, 438)
        Me.shtKomonsakiKabunushi.TabIndex = 0
        Me.shtKomonsakiKabunushi.TabStop = False
        Me.shtKomonsakiKabunushi.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtKomonsakiKabunushi.VScrollCount = 1
        '
        'staKabunushiInyo
        '
        Me.staKabunushiInyo.Location = New System.Drawing.Point(0, 676)
        Me.staKabunushiInyo.Name = "staKabunushiInyo"
        Me.staKabunushiInyo.Size = New System.Drawing.Size(1016, 20)
        Me.staKabunushiInyo.StatusPanelLoad = ""
        Me.staKabunushiInyo.TabIndex = 1186
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 638)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 1187
        Me.uclBaseFunction.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(217, Byte), CType(182, Byte))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance1
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.SupportThemes = False
        Me.gpbKoteiGuide.TabIndex = 1188
        Me.gpbKoteiGuide.UseMnemonic = False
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(881, 69)
        Me.lblKoteiGuide.TabIndex = 126
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomonsakiKabunushi
        '
        Me.lblKomonsakiKabunushi.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblKomonsakiKabunushi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiKabunushi.Location = New System.Drawing.Point(20, 76)
        Me.lblKomonsakiKabunushi.Name = "lblKomonsakiKabunushi"
        Me.lblKomonsakiKabunushi.Size = New System.Drawing.Size(84, 16)
        Me.lblKomonsakiKabunushi.TabIndex = 1190
        Me.lblKomonsakiKabunushi.Text = "顧問先株主"
        '
        'Schedule2Label
        '
        Me.Schedule2Label.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(190, Byte))
        Me.Schedule2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Schedule2Label.Location = New System.Drawing.Point(12, 4)
        Me.Schedule2Label.Name = "lblBetsuhyou"
        Me.Schedule2Label.Size = New System.Drawing.Size(58, 16)
        Me.Schedule2Label.TabIndex = 1191
        Me.Schedule2Label.Text = "別表二"
        '
        'Schedule2Grid
        '
        Me.Schedule2Grid.AllowTabsResize = False
        Me.Schedule2Grid.Controls.Add(Me.shtBeppyo2)
        Me.Schedule2Grid.KeepHighlighted = False
        Me.Schedule2Grid.Location = New System.Drawing.Point(12, 28)
        Me.Schedule2Grid.Name = "dgdBeppyo2"
        Me.Schedule2Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Schedule2Grid.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.Schedule2Grid.ShowTabs = False
        Me.Schedule2Grid.Size = New System.Drawing.Size(337, 391)
        Me.Schedule2Grid.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Schedule2Grid.TabIndex = 1
        '
        'shtBeppyo2
        '
        Me.shtBeppyo2.Data = CType(resources.GetObject("shtBeppyo2.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBeppyo2.DisabledBackColor = System.Drawing.SystemColors.GrayText
        Me.shtBeppyo2.ExitOnArrows = True
        Me.shtBeppyo2.FreezeLine = New GrapeCity.Win.ElTabelle.GridLine(CType(6, GrapeCity.Win.ElTabelle.GridLineStyle), System.Drawing.Color.Empty)
        Me.shtBeppyo2.GrayAreaColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(239, Byte), CType(226, Byte))
        Me.shtBeppyo2.HelpKind = CType(1, Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind)
        Me.shtBeppyo2.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBeppyo2.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBeppyo2.Location = New System.Drawing.Point(2, 2)
        Me.shtBeppyo2.MaxColumns = 3
        Me.shtBeppyo2.MaxRows = 18
        Me.shtBeppyo2.Name = "shtBeppyo2"
        Me.shtBeppyo2.Size = New System.Drawing.Size(316, 387)
        Me.shtBeppyo2.TabIndex = 1
        Me.shtBeppyo2.TabStop = False
        Me.shtBeppyo2.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtBeppyo2.VScrollCount = 1
        '
        'gpbInyoHani
        '
        Me.gpbInyoHani.Controls.Add(Me.optJoi3imade)
        Me.gpbInyoHani.Controls.Add(Me.opt1inomi)
        Me.gpbInyoHani.Controls.Add(Me.optAll)
        Me.gpbInyoHani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoHani.HeaderAppearance = Appearance2
        Me.gpbInyoHani.Location = New System.Drawing.Point(824, 232)
        Me.gpbInyoHani.Name = "gpbInyoHani"
        Me.gpbInyoHani.Size = New System.Drawing.Size(172, 160)
        Me.gpbInyoHani.SupportThemes = False
        Me.gpbInyoHani.TabIndex = 3
        Me.gpbInyoHani.Text = "引用範囲選択"
        '
        'optJoi3imade
        '
        Me.optJoi3imade.Location = New System.Drawing.Point(20, 120)
        Me.optJoi3imade.Name = "optJoi3imade"
        Me.optJoi3imade.Size = New System.Drawing.Size(136, 20)
        Me.optJoi3imade.TabIndex = 2
        Me.optJoi3imade.Text = "上位3順位まで"
        '
        'opt1inomi
        '
        Me.opt1inomi.Location = New System.Drawing.Point(20, 80)
        Me.opt1inomi.Name = "opt1inomi"
        Me.opt1inomi.Size = New System.Drawing.Size(136, 20)
        Me.opt1inomi.TabIndex = 1
        Me.opt1inomi.Text = "1位の順位のみ"
        '
        'optAll
        '
        Me.optAll.Checked = True
        Me.optAll.Location = New System.Drawing.Point(20, 40)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(136, 20)
        Me.optAll.TabIndex = 0
        Me.optAll.TabStop = True
        Me.optAll.Text = "全て"
        '
        'gpbInyoHoshiki
        '
        Me.gpbInyoHoshiki.Controls.Add(Me.optUwagakiInyo)
        Me.gpbInyoHoshiki.Controls.Add(Me.optTsuikaInyo)
        Me.gpbInyoHoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoHoshiki.HeaderAppearance = Appearance3
        Me.gpbInyoHoshiki.Location = New System.Drawing.Point(824, 400)
        Me.gpbInyoHoshiki.Name = "gpbInyoHoshiki"
        Me.gpbInyoHoshiki.Size = New System.Drawing.Size(172, 124)
        Me.gpbInyoHoshiki.SupportThemes = False
        Me.gpbInyoHoshiki.TabIndex = 4
        Me.gpbInyoHoshiki.Text = "引用方式選択"
        '
        'optUwagakiInyo
        '
        Me.optUwagakiInyo.Location = New System.Drawing.Point(20, 80)
        Me.optUwagakiInyo.Name = "optUwagakiInyo"
        Me.optUwagakiInyo.Size = New System.Drawing.Size(136, 20)
        Me.optUwagakiInyo.TabIndex = 1
        Me.optUwagakiInyo.Text = "上書引用"
        '
        'optTsuikaInyo
        '
        Me.optTsuikaInyo.Checked = True
        Me.optTsuikaInyo.Location = New System.Drawing.Point(20, 40)
        Me.optTsuikaInyo.Name = "optTsuikaInyo"
        Me.optTsuikaInyo.Size = New System.Drawing.Size(136, 20)
        Me.optTsuikaInyo.TabIndex = 0
        Me.optTsuikaInyo.TabStop = True
        Me.optTsuikaInyo.Text = "追加引用"
        '
        'Schedule2Panel
        '
        Me.Schedule2Panel.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(190, Byte))
        Me.Schedule2Panel.Controls.Add(Me.Schedule2Grid)
        Me.Schedule2Panel.Controls.Add(Me.Schedule2Label)
        Me.Schedule2Panel.Location = New System.Drawing.Point(432, 96)
        Me.Schedule2Panel.Name = "pnlBeppyo2"
        Me.Schedule2Panel.Size = New System.Drawing.Size(363, 428)
        Me.Schedule2Panel.TabIndex = 2
        '
        'picKomonsakiKabunushi
        '
        Me.picKomonsakiKabunushi.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKomonsakiKabunushi.Image = resources.GetObject("picKomonsakiKabunushi.Image")
        Me.picKomonsakiKabunushi.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))
        Me.picKomonsakiKabunushi.Location = New System.Drawing.Point(14, 72)
        Me.picKomonsakiKabunushi.Name = "picKomonsakiKabunushi"
        Me.picKomonsakiKabunushi.Size = New System.Drawing.Size(416, 480)
        Me.picKomonsakiKabunushi.TabIndex = 1196
        '
        'gpbInyoKomoku
        '
        Me.gpbInyoKomoku.Controls.Add(Me.optKingaku)
        Me.gpbInyoKomoku.Controls.Add(Me.optKabushiki)
        Me.gpbInyoKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoKomoku.HeaderAppearance = Appearance4
        Me.gpbInyoKomoku.Location = New System.Drawing.Point(824, 104)
        Me.gpbInyoKomoku.Name = "gpbInyoKomoku"
        Me.gpbInyoKomoku.Size = New System.Drawing.Size(172, 120)
        Me.gpbInyoKomoku.SupportThemes = False
        Me.gpbInyoKomoku.TabIndex = 2
        Me.gpbInyoKomoku.Text = "引用項目設定"
        '
        'optKingaku
        '
        Me.optKingaku.Location = New System.Drawing.Point(20, 78)
        Me.optKingaku.Name = "optKingaku"
        Me.optKingaku.TabIndex = 1
        Me.optKingaku.Text = "出資金額"
        '
        'optKabushiki
        '
        Me.optKabushiki.Checked = True
        Me.optKabushiki.Location = New System.Drawing.Point(20, 38)
        Me.optKabushiki.Name = "optKabushiki"
        Me.optKabushiki.TabIndex = 0
        Me.optKabushiki.TabStop = True
        Me.optKabushiki.Text = "株式数"
        '
        'frmHtsKabunushiInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbInyoKomoku)
        Me.Controls.Add(Me.dgdKomonsakiKabunushi)
        Me.Controls.Add(Me.Schedule2Panel)
        Me.Controls.Add(Me.gpbInyoHani)
        Me.Controls.Add(Me.lblKomonsakiKabunushi)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.staKabunushiInyo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Controls.Add(Me.gpbInyoHoshiki)
        Me.Controls.Add(Me.picKomonsakiKabunushi)
        Me.Name = "frmHtsKabunushiInyo"
        Me.Text = "株主及び同族情報引用"
        Me.dgdKomonsakiKabunushi.ResumeLayout(False)
        CType(Me.shtKomonsakiKabunushi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.Schedule2Grid.ResumeLayout(False)
        CType(Me.shtBeppyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbInyoHani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoHani.ResumeLayout(False)
        CType(Me.gpbInyoHoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoHoshiki.ResumeLayout(False)
        Me.Schedule2Panel.ResumeLayout(False)
        CType(Me.gpbInyoKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoKomoku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
