Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase


    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim dtFwkSheetToolTipInfoDofuken As New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsChukanNofuGakuIkkatsuInput))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim dtFwkSheetToolTipInfoShichoson As New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim dtFwkSheetToolTipInfoDofukenKazeiHojin As New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim dtFwkSheetToolTipInfoDofukenSono2 As New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim dtFwkSheetToolTipInfoDofukenKazeiHojinSono2 As New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Me.pnlGaikeiStandardKazeiHojinIgai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdChukanNofuGakuDofuken = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChukanNofuGakuDofuken = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpdGaido = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTitleDofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTitleHojin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlHojin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdChukanNofuGakuShichoson = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChukanNofuGakuShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.lblTitleShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlGaikeiStandardKazeiHojin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdChukanNofuGakuDofukenKazeiHojin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChukanNofuGakuDofukenKazeiHojin = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHojinZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHojinZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlTotal = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblChihoHojinZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihoHojinZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblAllTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtAllTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShichosonZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShichosonZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblJigyoChihohojintokubetsuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtJigyoChihohojintokubetsuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblDofukenZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtDofukenZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTitleTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlChihoHojin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChihoHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihoHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTitleChihoHojin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdChukanNofuGakuDofukenSono2 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChukanNofuGakuDofukenSono2 = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.pnlGaikeiStandardKazeiHojinSono2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdGaikeiStandardKazeiHojinSono2 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2 = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.pnlGaikeiStandardKazeiHojinIgai.SuspendLayout()
        Me.dgdChukanNofuGakuDofuken.SuspendLayout()
        CType(Me.shtChukanNofuGakuDofuken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdGaido.SuspendLayout()
        Me.pnlHojin.SuspendLayout()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShichoson.SuspendLayout()
        Me.dgdChukanNofuGakuShichoson.SuspendLayout()
        CType(Me.shtChukanNofuGakuShichoson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGaikeiStandardKazeiHojin.SuspendLayout()
        Me.dgdChukanNofuGakuDofukenKazeiHojin.SuspendLayout()
        CType(Me.shtChukanNofuGakuDofukenKazeiHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTotal.SuspendLayout()
        CType(Me.txtChihoHojinZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoChihohojintokubetsuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChihoHojin.SuspendLayout()
        CType(Me.txtChihoHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.SuspendLayout()
        Me.dgdChukanNofuGakuDofukenSono2.SuspendLayout()
        CType(Me.shtChukanNofuGakuDofukenSono2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGaikeiStandardKazeiHojinSono2.SuspendLayout()
        Me.dgdGaikeiStandardKazeiHojinSono2.SuspendLayout()
        CType(Me.shtChukanNofuGakuDofukenKazeiHojinSono2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 32
        '
        'pnlGaikeiStandardKazeiHojinIgai
        '
        Me.pnlGaikeiStandardKazeiHojinIgai.AutoScroll = True
        Me.pnlGaikeiStandardKazeiHojinIgai.Controls.Add(Me.JalnorexLine5)
        Me.pnlGaikeiStandardKazeiHojinIgai.Controls.Add(Me.JalnorexLine8)
        Me.pnlGaikeiStandardKazeiHojinIgai.Controls.Add(Me.JalnorexLine6)
        Me.pnlGaikeiStandardKazeiHojinIgai.Controls.Add(Me.JalnorexLine7)
        Me.pnlGaikeiStandardKazeiHojinIgai.Controls.Add(Me.dgdChukanNofuGakuDofuken)
        Me.pnlGaikeiStandardKazeiHojinIgai.Location = New System.Drawing.Point(25, 108)
        Me.pnlGaikeiStandardKazeiHojinIgai.Name = "pnlGaikeiStandardKazeiHojinIgai"
        Me.pnlGaikeiStandardKazeiHojinIgai.Size = New System.Drawing.Size(708, 160)
        Me.pnlGaikeiStandardKazeiHojinIgai.TabIndex = 8
        Me.pnlGaikeiStandardKazeiHojinIgai.Visible = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(700, 2)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(699, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(2, 157)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(700, 2)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 157)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        '
        'dgdChukanNofuGakuDofuken
        '
        Me.dgdChukanNofuGakuDofuken.AllowTabsResize = False
        Me.dgdChukanNofuGakuDofuken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdChukanNofuGakuDofuken.Controls.Add(Me.shtChukanNofuGakuDofuken)
        Me.dgdChukanNofuGakuDofuken.KeepHighlighted = False
        Me.dgdChukanNofuGakuDofuken.Location = New System.Drawing.Point(0, 1)
        Me.dgdChukanNofuGakuDofuken.Name = "dgdChukanNofuGakuDofuken"
        Me.dgdChukanNofuGakuDofuken.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChukanNofuGakuDofuken.ShowTabs = False
        Me.dgdChukanNofuGakuDofuken.Size = New System.Drawing.Size(700, 156)
        Me.dgdChukanNofuGakuDofuken.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChukanNofuGakuDofuken.TabIndex = 9
        '
        'shtChukanNofuGakuDofuken
        '
        Me.shtChukanNofuGakuDofuken.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChukanNofuGakuDofuken.CustomToolTipInfo = dtFwkSheetToolTipInfoDofuken
        Me.shtChukanNofuGakuDofuken.Data = CType(resources.GetObject("shtChukanNofuGakuDofuken.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChukanNofuGakuDofuken.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtChukanNofuGakuDofuken.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofuken.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofuken.Location = New System.Drawing.Point(1, 1)
        Me.shtChukanNofuGakuDofuken.Name = "shtChukanNofuGakuDofuken"
        Me.shtChukanNofuGakuDofuken.Size = New System.Drawing.Size(681, 154)
        Me.shtChukanNofuGakuDofuken.TabIndex = 10
        Me.shtChukanNofuGakuDofuken.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitle
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance8
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(192, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "中間納付額一括入力"
        '
        'gpdGaido
        '
        Me.gpdGaido.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpdGaido.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpdGaido.Controls.Add(Me.lblKoteiGuide)
        Appearance10.ForeColor = System.Drawing.Color.Blue
        Me.gpdGaido.HeaderAppearance = Appearance10
        Me.gpdGaido.Location = New System.Drawing.Point(8, 520)
        Me.gpdGaido.Name = "gpdGaido"
        Me.gpdGaido.Size = New System.Drawing.Size(724, 74)
        Me.gpdGaido.TabIndex = 0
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitleDofuken
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTitleDofuken.Appearance = Appearance11
        Me.lblTitleDofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleDofuken.Location = New System.Drawing.Point(21, 91)
        Me.lblTitleDofuken.Name = "lblTitleDofuken"
        Me.lblTitleDofuken.Size = New System.Drawing.Size(274, 16)
        Me.lblTitleDofuken.TabIndex = 0
        Me.lblTitleDofuken.Text = "道府県民税・事業税・特別法人事業税"
        '
        'lblTitleHojin
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTitleHojin.Appearance = Appearance13
        Me.lblTitleHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleHojin.JustifyFull = True
        Me.lblTitleHojin.Location = New System.Drawing.Point(21, 42)
        Me.lblTitleHojin.Name = "lblTitleHojin"
        Me.lblTitleHojin.Size = New System.Drawing.Size(83, 17)
        Me.lblTitleHojin.TabIndex = 0
        Me.lblTitleHojin.Text = "法人税"
        '
        'pnlHojin
        '
        Me.pnlHojin.BackColor = System.Drawing.SystemColors.Control
        Me.pnlHojin.Controls.Add(Me.JalnorexLine9)
        Me.pnlHojin.Controls.Add(Me.lblHojinZei)
        Me.pnlHojin.Controls.Add(Me.txtHojinZei)
        Me.pnlHojin.Controls.Add(Me.JalnorexLine14)
        Me.pnlHojin.Location = New System.Drawing.Point(106, 32)
        Me.pnlHojin.Name = "pnlHojin"
        Me.pnlHojin.Size = New System.Drawing.Size(229, 34)
        Me.pnlHojin.TabIndex = 1
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(84, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'lblHojinZei
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHojinZei.Appearance = Appearance9
        Me.lblHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei.JustifyFull = True
        Me.lblHojinZei.Location = New System.Drawing.Point(2, 3)
        Me.lblHojinZei.Name = "lblHojinZei"
        Me.lblHojinZei.Size = New System.Drawing.Size(80, 27)
        Me.lblHojinZei.TabIndex = 0
        Me.lblHojinZei.Text = "法人税"
        '
        'txtHojinZei
        '
        Me.txtHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZei.Location = New System.Drawing.Point(92, 6)
        Me.txtHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZei.Name = "txtHojinZei"
        Me.txtHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtHojinZei.Size = New System.Drawing.Size(128, 21)
        Me.txtHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.TabIndex = 2
        Me.txtHojinZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZei.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine14.LineWidth = 2
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(228, 33)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        '
        'pnlShichoson
        '
        Me.pnlShichoson.AutoScroll = True
        Me.pnlShichoson.Controls.Add(Me.JalnorexLine10)
        Me.pnlShichoson.Controls.Add(Me.JalnorexLine11)
        Me.pnlShichoson.Controls.Add(Me.JalnorexLine12)
        Me.pnlShichoson.Controls.Add(Me.JalnorexLine13)
        Me.pnlShichoson.Controls.Add(Me.dgdChukanNofuGakuShichoson)
        Me.pnlShichoson.Location = New System.Drawing.Point(25, 312)
        Me.pnlShichoson.Name = "pnlShichoson"
        Me.pnlShichoson.Size = New System.Drawing.Size(558, 204)
        Me.pnlShichoson.TabIndex = 15
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 199)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(554, 2)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(552, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 201)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 201)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(554, 2)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False
        '
        'dgdChukanNofuGakuShichoson
        '
        Me.dgdChukanNofuGakuShichoson.AllowTabsResize = False
        Me.dgdChukanNofuGakuShichoson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdChukanNofuGakuShichoson.Controls.Add(Me.shtChukanNofuGakuShichoson)
        Me.dgdChukanNofuGakuShichoson.KeepHighlighted = False
        Me.dgdChukanNofuGakuShichoson.Location = New System.Drawing.Point(0, 1)
        Me.dgdChukanNofuGakuShichoson.Name = "dgdChukanNofuGakuShichoson"
        Me.dgdChukanNofuGakuShichoson.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChukanNofuGakuShichoson.ShowTabs = False
        Me.dgdChukanNofuGakuShichoson.Size = New System.Drawing.Size(554, 200)
        Me.dgdChukanNofuGakuShichoson.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChukanNofuGakuShichoson.TabIndex = 16
        '
        'shtChukanNofuGakuShichoson
        '
        Me.shtChukanNofuGakuShichoson.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChukanNofuGakuShichoson.CustomToolTipInfo = dtFwkSheetToolTipInfoShichoson
        Me.shtChukanNofuGakuShichoson.Data = CType(resources.GetObject("shtChukanNofuGakuShichoson.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChukanNofuGakuShichoson.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtChukanNofuGakuShichoson.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuShichoson.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuShichoson.Location = New System.Drawing.Point(1, 1)
        Me.shtChukanNofuGakuShichoson.Name = "shtChukanNofuGakuShichoson"
        Me.shtChukanNofuGakuShichoson.Size = New System.Drawing.Size(535, 198)
        Me.shtChukanNofuGakuShichoson.TabIndex = 17
        Me.shtChukanNofuGakuShichoson.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitleShichoson
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTitleShichoson.Appearance = Appearance14
        Me.lblTitleShichoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleShichoson.Location = New System.Drawing.Point(21, 296)
        Me.lblTitleShichoson.Name = "lblTitleShichoson"
        Me.lblTitleShichoson.Size = New System.Drawing.Size(88, 16)
        Me.lblTitleShichoson.TabIndex = 0
        Me.lblTitleShichoson.Text = "市町村民税"
        '
        'pnlGaikeiStandardKazeiHojin
        '
        Me.pnlGaikeiStandardKazeiHojin.AutoScroll = True
        Me.pnlGaikeiStandardKazeiHojin.Controls.Add(Me.JalnorexLine1)
        Me.pnlGaikeiStandardKazeiHojin.Controls.Add(Me.JalnorexLine2)
        Me.pnlGaikeiStandardKazeiHojin.Controls.Add(Me.JalnorexLine3)
        Me.pnlGaikeiStandardKazeiHojin.Controls.Add(Me.JalnorexLine4)
        Me.pnlGaikeiStandardKazeiHojin.Controls.Add(Me.dgdChukanNofuGakuDofukenKazeiHojin)
        Me.pnlGaikeiStandardKazeiHojin.Location = New System.Drawing.Point(25, 108)
        Me.pnlGaikeiStandardKazeiHojin.Name = "pnlGaikeiStandardKazeiHojin"
        Me.pnlGaikeiStandardKazeiHojin.Size = New System.Drawing.Size(823, 161)
        Me.pnlGaikeiStandardKazeiHojin.TabIndex = 5
        Me.pnlGaikeiStandardKazeiHojin.Visible = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(817, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(817, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 157)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(817, 2)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 157)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'dgdChukanNofuGakuDofukenKazeiHojin
        '
        Me.dgdChukanNofuGakuDofukenKazeiHojin.AllowTabsResize = False
        Me.dgdChukanNofuGakuDofukenKazeiHojin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdChukanNofuGakuDofukenKazeiHojin.Controls.Add(Me.shtChukanNofuGakuDofukenKazeiHojin)
        Me.dgdChukanNofuGakuDofukenKazeiHojin.KeepHighlighted = False
        Me.dgdChukanNofuGakuDofukenKazeiHojin.Location = New System.Drawing.Point(0, 1)
        Me.dgdChukanNofuGakuDofukenKazeiHojin.Name = "dgdChukanNofuGakuDofukenKazeiHojin"
        Me.dgdChukanNofuGakuDofukenKazeiHojin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChukanNofuGakuDofukenKazeiHojin.ShowTabs = False
        Me.dgdChukanNofuGakuDofukenKazeiHojin.Size = New System.Drawing.Size(819, 156)
        Me.dgdChukanNofuGakuDofukenKazeiHojin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChukanNofuGakuDofukenKazeiHojin.TabIndex = 6
        '
        'shtChukanNofuGakuDofukenKazeiHojin
        '
        Me.shtChukanNofuGakuDofukenKazeiHojin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChukanNofuGakuDofukenKazeiHojin.CustomToolTipInfo = dtFwkSheetToolTipInfoDofukenKazeiHojin
        Me.shtChukanNofuGakuDofukenKazeiHojin.Data = CType(resources.GetObject("shtChukanNofuGakuDofukenKazeiHojin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChukanNofuGakuDofukenKazeiHojin.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtChukanNofuGakuDofukenKazeiHojin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofukenKazeiHojin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofukenKazeiHojin.Location = New System.Drawing.Point(1, 1)
        Me.shtChukanNofuGakuDofukenKazeiHojin.Name = "shtChukanNofuGakuDofukenKazeiHojin"
        Me.shtChukanNofuGakuDofukenKazeiHojin.Size = New System.Drawing.Size(800, 154)
        Me.shtChukanNofuGakuDofukenKazeiHojin.TabIndex = 7
        Me.shtChukanNofuGakuDofukenKazeiHojin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine15.LineWidth = 2
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(254, 148)
        Me.JalnorexLine15.TabIndex = 25
        Me.JalnorexLine15.TabStop = False
        '
        'txtHojinZeiTotal
        '
        Me.txtHojinZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtHojinZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiTotal.Location = New System.Drawing.Point(127, 3)
        Me.txtHojinZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiTotal.Name = "txtHojinZeiTotal"
        Me.txtHojinZeiTotal.ReadOnly = True
        Me.txtHojinZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtHojinZeiTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtHojinZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiTotal.TabIndex = 19
        Me.txtHojinZeiTotal.TabStop = False
        Me.txtHojinZeiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHojinZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiTotal.Value = Nothing
        '
        'lblHojinZeiTotal
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHojinZeiTotal.Appearance = Appearance17
        Me.lblHojinZeiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiTotal.JustifyFull = True
        Me.lblHojinZeiTotal.JustifyPaddingLeft = 5
        Me.lblHojinZeiTotal.JustifyPaddingRight = 5
        Me.lblHojinZeiTotal.Location = New System.Drawing.Point(2, 3)
        Me.lblHojinZeiTotal.Name = "lblHojinZeiTotal"
        Me.lblHojinZeiTotal.Size = New System.Drawing.Size(123, 21)
        Me.lblHojinZeiTotal.TabIndex = 0
        Me.lblHojinZeiTotal.Text = "法人税"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 25)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(253, 1)
        Me.JalnorexLine16.TabIndex = 86
        Me.JalnorexLine16.TabStop = False
        '
        'pnlTotal
        '
        Me.pnlTotal.Controls.Add(Me.lblChihoHojinZeiTotal)
        Me.pnlTotal.Controls.Add(Me.txtChihoHojinZeiTotal)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine23)
        Me.pnlTotal.Controls.Add(Me.lblAllTotal)
        Me.pnlTotal.Controls.Add(Me.txtAllTotal)
        Me.pnlTotal.Controls.Add(Me.lblShichosonZeiTotal)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine19)
        Me.pnlTotal.Controls.Add(Me.txtShichosonZeiTotal)
        Me.pnlTotal.Controls.Add(Me.lblJigyoChihohojintokubetsuTotal)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine18)
        Me.pnlTotal.Controls.Add(Me.txtJigyoChihohojintokubetsuTotal)
        Me.pnlTotal.Controls.Add(Me.lblDofukenZeiTotal)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine17)
        Me.pnlTotal.Controls.Add(Me.txtDofukenZeiTotal)
        Me.pnlTotal.Controls.Add(Me.lblHojinZeiTotal)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine20)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine16)
        Me.pnlTotal.Controls.Add(Me.txtHojinZeiTotal)
        Me.pnlTotal.Controls.Add(Me.JalnorexLine15)
        Me.pnlTotal.Location = New System.Drawing.Point(591, 314)
        Me.pnlTotal.Name = "pnlTotal"
        Me.pnlTotal.Size = New System.Drawing.Size(257, 151)
        Me.pnlTotal.TabIndex = 18
        '
        'lblChihoHojinZeiTotal
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblChihoHojinZeiTotal.Appearance = Appearance25
        Me.lblChihoHojinZeiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoHojinZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinZeiTotal.JustifyFull = True
        Me.lblChihoHojinZeiTotal.JustifyPaddingLeft = 5
        Me.lblChihoHojinZeiTotal.JustifyPaddingRight = 5
        Me.lblChihoHojinZeiTotal.Location = New System.Drawing.Point(2, 28)
        Me.lblChihoHojinZeiTotal.Name = "lblChihoHojinZeiTotal"
        Me.lblChihoHojinZeiTotal.Size = New System.Drawing.Size(123, 21)
        Me.lblChihoHojinZeiTotal.TabIndex = 99
        Me.lblChihoHojinZeiTotal.Text = "地方法人税"
        '
        'txtChihoHojinZeiTotal
        '
        Me.txtChihoHojinZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtChihoHojinZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoHojinZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoHojinZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiTotal.Location = New System.Drawing.Point(127, 27)
        Me.txtChihoHojinZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZeiTotal.Name = "txtChihoHojinZeiTotal"
        Me.txtChihoHojinZeiTotal.ReadOnly = True
        Me.txtChihoHojinZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtChihoHojinZeiTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoHojinZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiTotal.TabIndex = 20
        Me.txtChihoHojinZeiTotal.TabStop = False
        Me.txtChihoHojinZeiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtChihoHojinZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZeiTotal.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(1, 121)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(253, 1)
        Me.JalnorexLine23.TabIndex = 97
        Me.JalnorexLine23.TabStop = False
        '
        'lblAllTotal
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblAllTotal.Appearance = Appearance24
        Me.lblAllTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAllTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAllTotal.JustifyFull = True
        Me.lblAllTotal.JustifyPaddingLeft = 5
        Me.lblAllTotal.JustifyPaddingRight = 5
        Me.lblAllTotal.Location = New System.Drawing.Point(2, 125)
        Me.lblAllTotal.Name = "lblAllTotal"
        Me.lblAllTotal.Size = New System.Drawing.Size(123, 21)
        Me.lblAllTotal.TabIndex = 0
        Me.lblAllTotal.Text = "総合計"
        '
        'txtAllTotal
        '
        Me.txtAllTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAllTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAllTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtAllTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAllTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAllTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtAllTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtAllTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAllTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtAllTotal.Location = New System.Drawing.Point(127, 123)
        Me.txtAllTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtAllTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtAllTotal.Name = "txtAllTotal"
        Me.txtAllTotal.ReadOnly = True
        Me.txtAllTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtAllTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtAllTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtAllTotal.TabIndex = 24
        Me.txtAllTotal.TabStop = False
        Me.txtAllTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtAllTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtAllTotal.Value = Nothing
        '
        'lblShichosonZeiTotal
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShichosonZeiTotal.Appearance = Appearance1
        Me.lblShichosonZeiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShichosonZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichosonZeiTotal.JustifyFull = True
        Me.lblShichosonZeiTotal.JustifyPaddingLeft = 5
        Me.lblShichosonZeiTotal.JustifyPaddingRight = 5
        Me.lblShichosonZeiTotal.Location = New System.Drawing.Point(2, 100)
        Me.lblShichosonZeiTotal.Name = "lblShichosonZeiTotal"
        Me.lblShichosonZeiTotal.Size = New System.Drawing.Size(123, 21)
        Me.lblShichosonZeiTotal.TabIndex = 0
        Me.lblShichosonZeiTotal.Text = "市町村民税"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(1, 97)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(253, 1)
        Me.JalnorexLine19.TabIndex = 96
        Me.JalnorexLine19.TabStop = False
        '
        'txtShichosonZeiTotal
        '
        Me.txtShichosonZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtShichosonZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonZeiTotal.Location = New System.Drawing.Point(127, 99)
        Me.txtShichosonZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonZeiTotal.Name = "txtShichosonZeiTotal"
        Me.txtShichosonZeiTotal.ReadOnly = True
        Me.txtShichosonZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtShichosonZeiTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtShichosonZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonZeiTotal.TabIndex = 23
        Me.txtShichosonZeiTotal.TabStop = False
        Me.txtShichosonZeiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtShichosonZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonZeiTotal.Value = Nothing
        '
        'lblJigyoChihohojintokubetsuTotal
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoChihohojintokubetsuTotal.Appearance = Appearance2
        Me.lblJigyoChihohojintokubetsuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoChihohojintokubetsuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoChihohojintokubetsuTotal.JustifyFull = True
        Me.lblJigyoChihohojintokubetsuTotal.JustifyPaddingLeft = 5
        Me.lblJigyoChihohojintokubetsuTotal.JustifyPaddingRight = 5
        Me.lblJigyoChihohojintokubetsuTotal.Location = New System.Drawing.Point(2, 76)
        Me.lblJigyoChihohojintokubetsuTotal.Name = "lblJigyoChihohojintokubetsuTotal"
        Me.lblJigyoChihohojintokubetsuTotal.Size = New System.Drawing.Size(123, 21)
        Me.lblJigyoChihohojintokubetsuTotal.TabIndex = 0
        Me.lblJigyoChihohojintokubetsuTotal.Text = "事業税　＋　特別税"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 73)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(253, 1)
        Me.JalnorexLine18.TabIndex = 93
        Me.JalnorexLine18.TabStop = False
        '
        'txtJigyoChihohojintokubetsuTotal
        '
        Me.txtJigyoChihohojintokubetsuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoChihohojintokubetsuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoChihohojintokubetsuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtJigyoChihohojintokubetsuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoChihohojintokubetsuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoChihohojintokubetsuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoChihohojintokubetsuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoChihohojintokubetsuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoChihohojintokubetsuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoChihohojintokubetsuTotal.Location = New System.Drawing.Point(127, 75)
        Me.txtJigyoChihohojintokubetsuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoChihohojintokubetsuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoChihohojintokubetsuTotal.Name = "txtJigyoChihohojintokubetsuTotal"
        Me.txtJigyoChihohojintokubetsuTotal.ReadOnly = True
        Me.txtJigyoChihohojintokubetsuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtJigyoChihohojintokubetsuTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtJigyoChihohojintokubetsuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoChihohojintokubetsuTotal.TabIndex = 22
        Me.txtJigyoChihohojintokubetsuTotal.TabStop = False
        Me.txtJigyoChihohojintokubetsuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoChihohojintokubetsuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoChihohojintokubetsuTotal.Value = Nothing
        '
        'lblDofukenZeiTotal
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblDofukenZeiTotal.Appearance = Appearance3
        Me.lblDofukenZeiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDofukenZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenZeiTotal.JustifyFull = True
        Me.lblDofukenZeiTotal.JustifyPaddingLeft = 5
        Me.lblDofukenZeiTotal.JustifyPaddingRight = 5
        Me.lblDofukenZeiTotal.Location = New System.Drawing.Point(2, 52)
        Me.lblDofukenZeiTotal.Name = "lblDofukenZeiTotal"
        Me.lblDofukenZeiTotal.Size = New System.Drawing.Size(123, 21)
        Me.lblDofukenZeiTotal.TabIndex = 0
        Me.lblDofukenZeiTotal.Text = "道府県民税"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 49)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(253, 1)
        Me.JalnorexLine17.TabIndex = 90
        Me.JalnorexLine17.TabStop = False
        '
        'txtDofukenZeiTotal
        '
        Me.txtDofukenZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtDofukenZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenZeiTotal.Location = New System.Drawing.Point(127, 51)
        Me.txtDofukenZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenZeiTotal.Name = "txtDofukenZeiTotal"
        Me.txtDofukenZeiTotal.ReadOnly = True
        Me.txtDofukenZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtDofukenZeiTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtDofukenZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenZeiTotal.TabIndex = 21
        Me.txtDofukenZeiTotal.TabStop = False
        Me.txtDofukenZeiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtDofukenZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenZeiTotal.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(125, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 148)
        Me.JalnorexLine20.TabIndex = 87
        Me.JalnorexLine20.TabStop = False
        '
        'lblTitleTotal
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTitleTotal.Appearance = Appearance4
        Me.lblTitleTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleTotal.Location = New System.Drawing.Point(587, 296)
        Me.lblTitleTotal.Name = "lblTitleTotal"
        Me.lblTitleTotal.Size = New System.Drawing.Size(37, 16)
        Me.lblTitleTotal.TabIndex = 0
        Me.lblTitleTotal.Text = "合計"
        '
        'pnlChihoHojin
        '
        Me.pnlChihoHojin.BackColor = System.Drawing.SystemColors.Control
        Me.pnlChihoHojin.Controls.Add(Me.JalnorexLine21)
        Me.pnlChihoHojin.Controls.Add(Me.lblChihoHojinZei)
        Me.pnlChihoHojin.Controls.Add(Me.txtChihoHojinZei)
        Me.pnlChihoHojin.Controls.Add(Me.JalnorexLine22)
        Me.pnlChihoHojin.Location = New System.Drawing.Point(453, 32)
        Me.pnlChihoHojin.Name = "pnlChihoHojin"
        Me.pnlChihoHojin.Size = New System.Drawing.Size(229, 34)
        Me.pnlChihoHojin.TabIndex = 3
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(84, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'lblChihoHojinZei
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblChihoHojinZei.Appearance = Appearance5
        Me.lblChihoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinZei.JustifyFull = True
        Me.lblChihoHojinZei.Location = New System.Drawing.Point(2, 3)
        Me.lblChihoHojinZei.Name = "lblChihoHojinZei"
        Me.lblChihoHojinZei.Size = New System.Drawing.Size(80, 27)
        Me.lblChihoHojinZei.TabIndex = 0
        Me.lblChihoHojinZei.Text = "地方法人税"
        '
        'txtChihoHojinZei
        '
        Me.txtChihoHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.FormatText
        Me.txtChihoHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei.Location = New System.Drawing.Point(92, 6)
        Me.txtChihoHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei.Name = "txtChihoHojinZei"
        Me.txtChihoHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Increase), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.Decrease), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitMultiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Custom Or GrapeCity.Win.Input.KeyActions.UnitDivide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMovePreviousControl})
        Me.txtChihoHojinZei.Size = New System.Drawing.Size(128, 21)
        Me.txtChihoHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei.TabIndex = 4
        Me.txtChihoHojinZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtChihoHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(228, 33)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'lblTitleChihoHojin
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTitleChihoHojin.Appearance = Appearance6
        Me.lblTitleChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleChihoHojin.JustifyFull = True
        Me.lblTitleChihoHojin.Location = New System.Drawing.Point(368, 42)
        Me.lblTitleChihoHojin.Name = "lblTitleChihoHojin"
        Me.lblTitleChihoHojin.Size = New System.Drawing.Size(83, 17)
        Me.lblTitleChihoHojin.TabIndex = 19
        Me.lblTitleChihoHojin.Text = "地方法人税"
        '
        'pnlGaikeiStandardKazeiHojinIgaiSono2
        '
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.AutoScroll = True
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Controls.Add(Me.JalnorexLine26)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Controls.Add(Me.JalnorexLine24)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Controls.Add(Me.JalnorexLine25)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Controls.Add(Me.JalnorexLine27)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Controls.Add(Me.dgdChukanNofuGakuDofukenSono2)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Location = New System.Drawing.Point(25, 108)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Name = "pnlGaikeiStandardKazeiHojinIgaiSono2"
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Size = New System.Drawing.Size(823, 160)
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.TabIndex = 11
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.Visible = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(814, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(2, 157)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.LineWidth = 2
        Me.JalnorexLine27.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(2, 157)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        '
        'dgdChukanNofuGakuDofukenSono2
        '
        Me.dgdChukanNofuGakuDofukenSono2.AllowTabsResize = False
        Me.dgdChukanNofuGakuDofukenSono2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdChukanNofuGakuDofukenSono2.Controls.Add(Me.shtChukanNofuGakuDofukenSono2)
        Me.dgdChukanNofuGakuDofukenSono2.KeepHighlighted = False
        Me.dgdChukanNofuGakuDofukenSono2.Location = New System.Drawing.Point(0, 1)
        Me.dgdChukanNofuGakuDofukenSono2.Name = "dgdChukanNofuGakuDofukenSono2"
        Me.dgdChukanNofuGakuDofukenSono2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChukanNofuGakuDofukenSono2.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.Both
        Me.dgdChukanNofuGakuDofukenSono2.ShowTabs = False
        Me.dgdChukanNofuGakuDofukenSono2.Size = New System.Drawing.Size(816, 156)
        Me.dgdChukanNofuGakuDofukenSono2.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChukanNofuGakuDofukenSono2.TabIndex = 12
        '
        'shtChukanNofuGakuDofukenSono2
        '
        Me.shtChukanNofuGakuDofukenSono2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChukanNofuGakuDofukenSono2.CustomToolTipInfo = dtFwkSheetToolTipInfoDofukenSono2
        Me.shtChukanNofuGakuDofukenSono2.Data = CType(resources.GetObject("shtChukanNofuGakuDofukenSono2.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChukanNofuGakuDofukenSono2.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtChukanNofuGakuDofukenSono2.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofukenSono2.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofukenSono2.Location = New System.Drawing.Point(1, 1)
        Me.shtChukanNofuGakuDofukenSono2.Name = "shtChukanNofuGakuDofukenSono2"
        Me.shtChukanNofuGakuDofukenSono2.Size = New System.Drawing.Size(797, 154)
        Me.shtChukanNofuGakuDofukenSono2.TabIndex = 13
        Me.shtChukanNofuGakuDofukenSono2.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlGaikeiStandardKazeiHojinSono2
        '
        Me.pnlGaikeiStandardKazeiHojinSono2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGaikeiStandardKazeiHojinSono2.Controls.Add(Me.JalnorexLine32)
        Me.pnlGaikeiStandardKazeiHojinSono2.Controls.Add(Me.JalnorexLine28)
        Me.pnlGaikeiStandardKazeiHojinSono2.Controls.Add(Me.JalnorexLine29)
        Me.pnlGaikeiStandardKazeiHojinSono2.Controls.Add(Me.JalnorexLine30)
        Me.pnlGaikeiStandardKazeiHojinSono2.Controls.Add(Me.JalnorexLine31)
        Me.pnlGaikeiStandardKazeiHojinSono2.Controls.Add(Me.dgdGaikeiStandardKazeiHojinSono2)
        Me.pnlGaikeiStandardKazeiHojinSono2.Location = New System.Drawing.Point(25, 108)
        Me.pnlGaikeiStandardKazeiHojinSono2.Name = "pnlGaikeiStandardKazeiHojinSono2"
        Me.pnlGaikeiStandardKazeiHojinSono2.Size = New System.Drawing.Size(818, 176)
        Me.pnlGaikeiStandardKazeiHojinSono2.TabIndex = 14
        Me.pnlGaikeiStandardKazeiHojinSono2.Visible = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine32.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(816, 2)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(2, 172)
        Me.JalnorexLine32.TabIndex = 13
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(2, 174)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(823, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(2, 174)
        Me.JalnorexLine30.TabIndex = 0
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine31.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 176)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        '
        'dgdGaikeiStandardKazeiHojinSono2
        '
        Me.dgdGaikeiStandardKazeiHojinSono2.AllowTabsResize = False
        Me.dgdGaikeiStandardKazeiHojinSono2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdGaikeiStandardKazeiHojinSono2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdGaikeiStandardKazeiHojinSono2.Controls.Add(Me.shtChukanNofuGakuDofukenKazeiHojinSono2)
        Me.dgdGaikeiStandardKazeiHojinSono2.KeepHighlighted = False
        Me.dgdGaikeiStandardKazeiHojinSono2.Location = New System.Drawing.Point(0, 1)
        Me.dgdGaikeiStandardKazeiHojinSono2.Name = "dgdGaikeiStandardKazeiHojinSono2"
        Me.dgdGaikeiStandardKazeiHojinSono2.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.Both
        Me.dgdGaikeiStandardKazeiHojinSono2.ShowTabs = False
        Me.dgdGaikeiStandardKazeiHojinSono2.Size = New System.Drawing.Size(817, 174)
        Me.dgdGaikeiStandardKazeiHojinSono2.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGaikeiStandardKazeiHojinSono2.TabIndex = 12
        '
        'shtChukanNofuGakuDofukenKazeiHojinSono2
        '
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.AutoScroll = True
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.CustomToolTipInfo = dtFwkSheetToolTipInfoDofukenKazeiHojinSono2
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Data = CType(resources.GetObject("shtChukanNofuGakuDofukenKazeiHojinSono2.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Location = New System.Drawing.Point(1, 1)
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Name = "shtChukanNofuGakuDofukenKazeiHojinSono2"
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Size = New System.Drawing.Size(798, 155)
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.TabIndex = 13
        Me.shtChukanNofuGakuDofukenKazeiHojinSono2.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmHtsChukanNofuGakuIkkatsuInput
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlGaikeiStandardKazeiHojinSono2)
        Me.Controls.Add(Me.pnlChihoHojin)
        Me.Controls.Add(Me.lblTitleChihoHojin)
        Me.Controls.Add(Me.lblTitleTotal)
        Me.Controls.Add(Me.pnlTotal)
        Me.Controls.Add(Me.lblTitleShichoson)
        Me.Controls.Add(Me.pnlShichoson)
        Me.Controls.Add(Me.pnlHojin)
        Me.Controls.Add(Me.lblTitleHojin)
        Me.Controls.Add(Me.lblTitleDofuken)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpdGaido)
        Me.Controls.Add(Me.pnlGaikeiStandardKazeiHojinIgaiSono2)
        Me.Controls.Add(Me.pnlGaikeiStandardKazeiHojin)
        Me.Controls.Add(Me.pnlGaikeiStandardKazeiHojinIgai)
        Me.Name = "frmHtsChukanNofuGakuIkkatsuInput"
        Me.Controls.SetChildIndex(Me.pnlGaikeiStandardKazeiHojinIgai, 0)
        Me.Controls.SetChildIndex(Me.pnlGaikeiStandardKazeiHojin, 0)
        Me.Controls.SetChildIndex(Me.pnlGaikeiStandardKazeiHojinIgaiSono2, 0)
        Me.Controls.SetChildIndex(Me.gpdGaido, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblTitleDofuken, 0)
        Me.Controls.SetChildIndex(Me.lblTitleHojin, 0)
        Me.Controls.SetChildIndex(Me.pnlHojin, 0)
        Me.Controls.SetChildIndex(Me.pnlShichoson, 0)
        Me.Controls.SetChildIndex(Me.lblTitleShichoson, 0)
        Me.Controls.SetChildIndex(Me.pnlTotal, 0)
        Me.Controls.SetChildIndex(Me.lblTitleTotal, 0)
        Me.Controls.SetChildIndex(Me.lblTitleChihoHojin, 0)
        Me.Controls.SetChildIndex(Me.pnlChihoHojin, 0)
        Me.Controls.SetChildIndex(Me.pnlGaikeiStandardKazeiHojinSono2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlGaikeiStandardKazeiHojinIgai.ResumeLayout(False)
        Me.dgdChukanNofuGakuDofuken.ResumeLayout(False)
        CType(Me.shtChukanNofuGakuDofuken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpdGaido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdGaido.ResumeLayout(False)
        Me.pnlHojin.ResumeLayout(False)
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShichoson.ResumeLayout(False)
        Me.dgdChukanNofuGakuShichoson.ResumeLayout(False)
        CType(Me.shtChukanNofuGakuShichoson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGaikeiStandardKazeiHojin.ResumeLayout(False)
        Me.dgdChukanNofuGakuDofukenKazeiHojin.ResumeLayout(False)
        CType(Me.shtChukanNofuGakuDofukenKazeiHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTotal.ResumeLayout(False)
        CType(Me.txtChihoHojinZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoChihohojintokubetsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChihoHojin.ResumeLayout(False)
        CType(Me.txtChihoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGaikeiStandardKazeiHojinIgaiSono2.ResumeLayout(False)
        Me.dgdChukanNofuGakuDofukenSono2.ResumeLayout(False)
        CType(Me.shtChukanNofuGakuDofukenSono2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGaikeiStandardKazeiHojinSono2.ResumeLayout(False)
        Me.dgdGaikeiStandardKazeiHojinSono2.ResumeLayout(False)
        CType(Me.shtChukanNofuGakuDofukenKazeiHojinSono2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
