Imports Jalnorex.Pap05.Hts.UI2025
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Jalnorex.Pap05.Framework.UI
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsC06x05x02x04
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06x05x02x04))
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtZenkiJigyoNendoDateTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiJigyoNendoDateFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtToukiJigyoNendoDateTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor()
        Me.txtToukiJigyoNendoDateFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor()
        Me.dgdToukiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdZenkiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMaru3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteiKabuChoboRatePercent = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboKojoGakuEn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanChoboGakuEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanChoboGakuEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboGaku3m = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTokuteiKabuChoboGaku3s = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiJigyoNendoMidashi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblToukiJigyoNendoMidashi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuKogaishaMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokuteiKabuChoboKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokuteiKabuChoboRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiTokuteiKabuChoboGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtToukiTokuteiKabuChoboGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShisanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtToukiShisanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShasaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtToukiShasaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShisanChoboGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtToukiShisanChoboGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMaru10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteiKabuChoboKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShasaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiKabuChoboGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShasaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanChoboGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblToukiJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtToukiJigyoNendoDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiJigyoNendoDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdToukiMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdZenkiMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiKabuChoboKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiKabuChoboRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiTokuteiKabuChoboGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiTokuteiKabuChoboGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShisanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiShisanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShasaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiShasaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShisanChoboGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiShisanChoboGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 3
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance24
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 83
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 85
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.Controls.Add(Me.txtZenkiJigyoNendoDateTo)
        Me.pnlBase.Controls.Add(Me.txtZenkiJigyoNendoDateFrom)
        Me.pnlBase.Controls.Add(Me.txtToukiJigyoNendoDateTo)
        Me.pnlBase.Controls.Add(Me.txtToukiJigyoNendoDateFrom)
        Me.pnlBase.Controls.Add(Me.dgdToukiMeisai)
        Me.pnlBase.Controls.Add(Me.dgdZenkiMeisai)
        Me.pnlBase.Controls.Add(Me.JalnorexLine23)
        Me.pnlBase.Controls.Add(Me.lblMaru3)
        Me.pnlBase.Controls.Add(Me.JalnorexLine10)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboRatePercent)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboKojoGakuEn)
        Me.pnlBase.Controls.Add(Me.lblShisanChoboGakuEn2)
        Me.pnlBase.Controls.Add(Me.lblShisanChoboGakuEn1)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboGaku3m)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboGaku3s)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboGaku2)
        Me.pnlBase.Controls.Add(Me.lblShisanGaku2)
        Me.pnlBase.Controls.Add(Me.lblZenkiJigyoNendoMidashi)
        Me.pnlBase.Controls.Add(Me.JalnorexLine33)
        Me.pnlBase.Controls.Add(Me.JalnorexLine13)
        Me.pnlBase.Controls.Add(Me.lblToukiJigyoNendoMidashi)
        Me.pnlBase.Controls.Add(Me.lblTokuKogaishaMeisai)
        Me.pnlBase.Controls.Add(Me.txtTokuteiKabuChoboKojoGaku)
        Me.pnlBase.Controls.Add(Me.txtTokuteiKabuChoboRate)
        Me.pnlBase.Controls.Add(Me.txtZenkiTokuteiKabuChoboGaku)
        Me.pnlBase.Controls.Add(Me.txtToukiTokuteiKabuChoboGaku)
        Me.pnlBase.Controls.Add(Me.txtZenkiShisanGaku)
        Me.pnlBase.Controls.Add(Me.txtToukiShisanGaku)
        Me.pnlBase.Controls.Add(Me.txtZenkiShasaiGaku)
        Me.pnlBase.Controls.Add(Me.txtToukiShasaiGaku)
        Me.pnlBase.Controls.Add(Me.txtZenkiShisanChoboGaku)
        Me.pnlBase.Controls.Add(Me.txtToukiShisanChoboGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine12)
        Me.pnlBase.Controls.Add(Me.lblMaru10)
        Me.pnlBase.Controls.Add(Me.lblMaru9)
        Me.pnlBase.Controls.Add(Me.lblMaru8)
        Me.pnlBase.Controls.Add(Me.lblMaru7)
        Me.pnlBase.Controls.Add(Me.lblMaru6)
        Me.pnlBase.Controls.Add(Me.lblMaru5)
        Me.pnlBase.Controls.Add(Me.lblMaru4)
        Me.pnlBase.Controls.Add(Me.lblMaru2)
        Me.pnlBase.Controls.Add(Me.lblMaru1)
        Me.pnlBase.Controls.Add(Me.JalnorexLine11)
        Me.pnlBase.Controls.Add(Me.JalnorexLine9)
        Me.pnlBase.Controls.Add(Me.JalnorexLine8)
        Me.pnlBase.Controls.Add(Me.JalnorexLine7)
        Me.pnlBase.Controls.Add(Me.JalnorexLine6)
        Me.pnlBase.Controls.Add(Me.JalnorexLine5)
        Me.pnlBase.Controls.Add(Me.JalnorexLine4)
        Me.pnlBase.Controls.Add(Me.JalnorexLine3)
        Me.pnlBase.Controls.Add(Me.JalnorexLine2)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboKojoGaku2)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboKojoGaku1)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboRate2)
        Me.pnlBase.Controls.Add(Me.lblShasaiGaku2)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboRate1)
        Me.pnlBase.Controls.Add(Me.lblTokuteiKabuChoboGaku1)
        Me.pnlBase.Controls.Add(Me.lblShisanGaku1)
        Me.pnlBase.Controls.Add(Me.lblShasaiGaku1)
        Me.pnlBase.Controls.Add(Me.lblShisanChoboGaku)
        Me.pnlBase.Controls.Add(Me.lblJigyoNendo)
        Me.pnlBase.Controls.Add(Me.lblZenkiJigyoNendo)
        Me.pnlBase.Controls.Add(Me.lblToukiJigyoNendo)
        Me.pnlBase.Controls.Add(Me.lblKbn)
        Me.pnlBase.Controls.Add(Me.JalnorexLine1)
        Me.pnlBase.Location = New System.Drawing.Point(4, 32)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(830, 460)
        Me.pnlBase.TabIndex = 0
        '
        'txtZenkiJigyoNendoDateTo
        '
        Me.txtZenkiJigyoNendoDateTo.ButtonWidth = 10
        Me.txtZenkiJigyoNendoDateTo.Day = 0
        Me.txtZenkiJigyoNendoDateTo.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiJigyoNendoDateTo.Era = "令和"
        Me.txtZenkiJigyoNendoDateTo.EraNumber = 5
        Me.txtZenkiJigyoNendoDateTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiJigyoNendoDateTo.EraSetting = True
        Me.txtZenkiJigyoNendoDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiJigyoNendoDateTo.Location = New System.Drawing.Point(633, 77)
        Me.txtZenkiJigyoNendoDateTo.Month = 0
        Me.txtZenkiJigyoNendoDateTo.Name = "txtZenkiJigyoNendoDateTo"
        Me.txtZenkiJigyoNendoDateTo.Size = New System.Drawing.Size(152, 23)
        Me.txtZenkiJigyoNendoDateTo.TabIndex = 3
        Me.txtZenkiJigyoNendoDateTo.Value = New Date(CType(0, Long))
        Me.txtZenkiJigyoNendoDateTo.Year = 0
        '
        'txtZenkiJigyoNendoDateFrom
        '
        Me.txtZenkiJigyoNendoDateFrom.ButtonWidth = 10
        Me.txtZenkiJigyoNendoDateFrom.Day = 0
        Me.txtZenkiJigyoNendoDateFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiJigyoNendoDateFrom.Era = "令和"
        Me.txtZenkiJigyoNendoDateFrom.EraNumber = 5
        Me.txtZenkiJigyoNendoDateFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiJigyoNendoDateFrom.EraSetting = True
        Me.txtZenkiJigyoNendoDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiJigyoNendoDateFrom.Location = New System.Drawing.Point(633, 53)
        Me.txtZenkiJigyoNendoDateFrom.Month = 0
        Me.txtZenkiJigyoNendoDateFrom.Name = "txtZenkiJigyoNendoDateFrom"
        Me.txtZenkiJigyoNendoDateFrom.Size = New System.Drawing.Size(152, 23)
        Me.txtZenkiJigyoNendoDateFrom.TabIndex = 2
        Me.txtZenkiJigyoNendoDateFrom.Value = New Date(CType(0, Long))
        Me.txtZenkiJigyoNendoDateFrom.Year = 0
        '
        'txtToukiJigyoNendoDateTo
        '
        Me.txtToukiJigyoNendoDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiJigyoNendoDateTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiJigyoNendoDateTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtToukiJigyoNendoDateTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiJigyoNendoDateTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtToukiJigyoNendoDateTo.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtToukiJigyoNendoDateTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtToukiJigyoNendoDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiJigyoNendoDateTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtToukiJigyoNendoDateTo.Location = New System.Drawing.Point(419, 77)
        Me.txtToukiJigyoNendoDateTo.Name = "txtToukiJigyoNendoDateTo"
        Me.txtToukiJigyoNendoDateTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtToukiJigyoNendoDateTo.ReadOnly = True
        Me.txtToukiJigyoNendoDateTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtToukiJigyoNendoDateTo.Size = New System.Drawing.Size(150, 21)
        Me.txtToukiJigyoNendoDateTo.TabIndex = 1918
        Me.txtToukiJigyoNendoDateTo.TabStop = False
        Me.txtToukiJigyoNendoDateTo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtToukiJigyoNendoDateTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiJigyoNendoDateTo.Value = Nothing
        '
        'txtToukiJigyoNendoDateFrom
        '
        Me.txtToukiJigyoNendoDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiJigyoNendoDateFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiJigyoNendoDateFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtToukiJigyoNendoDateFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiJigyoNendoDateFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtToukiJigyoNendoDateFrom.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtToukiJigyoNendoDateFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtToukiJigyoNendoDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiJigyoNendoDateFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtToukiJigyoNendoDateFrom.Location = New System.Drawing.Point(419, 53)
        Me.txtToukiJigyoNendoDateFrom.Name = "txtToukiJigyoNendoDateFrom"
        Me.txtToukiJigyoNendoDateFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtToukiJigyoNendoDateFrom.ReadOnly = True
        Me.txtToukiJigyoNendoDateFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtToukiJigyoNendoDateFrom.Size = New System.Drawing.Size(150, 21)
        Me.txtToukiJigyoNendoDateFrom.TabIndex = 1917
        Me.txtToukiJigyoNendoDateFrom.TabStop = False
        Me.txtToukiJigyoNendoDateFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtToukiJigyoNendoDateFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiJigyoNendoDateFrom.Value = Nothing
        '
        'dgdToukiMeisai
        '
        Me.dgdToukiMeisai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdToukiMeisai.ColumnHeaders.Highlight = False
        Me.dgdToukiMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdToukiMeisai.Data = CType(resources.GetObject("dgdToukiMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdToukiMeisai.EditType = GrapeCity.Win.ElTabelle.EditType.OLE
        Me.dgdToukiMeisai.ExitOnArrows = True
        Me.dgdToukiMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.Normal
        Me.dgdToukiMeisai.HighlightEditText = True
        Me.dgdToukiMeisai.KeepHighlighted = False
        Me.dgdToukiMeisai.Location = New System.Drawing.Point(6, 448)
        Me.dgdToukiMeisai.MaxMRows = 1
        Me.dgdToukiMeisai.Name = "dgdToukiMeisai"
        Me.dgdToukiMeisai.RowFooters.MaxMFooters = 1
        Me.dgdToukiMeisai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdToukiMeisai.RowHeaders.Highlight = False
        Me.dgdToukiMeisai.RowHeaders.MaxMHeaders = 1
        Me.dgdToukiMeisai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdToukiMeisai.Size = New System.Drawing.Size(805, 424)
        Me.dgdToukiMeisai.TabIndex = 1915
        Me.dgdToukiMeisai.Text = "JalnorexMultiRowSheet1"
        Me.dgdToukiMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdZenkiMeisai
        '
        Me.dgdZenkiMeisai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdZenkiMeisai.ColumnHeaders.Highlight = False
        Me.dgdZenkiMeisai.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.dgdZenkiMeisai.Data = CType(resources.GetObject("dgdZenkiMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdZenkiMeisai.EditType = GrapeCity.Win.ElTabelle.EditType.OLE
        Me.dgdZenkiMeisai.ExitOnArrows = True
        Me.dgdZenkiMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.Normal
        Me.dgdZenkiMeisai.HighlightEditText = True
        Me.dgdZenkiMeisai.KeepHighlighted = False
        Me.dgdZenkiMeisai.Location = New System.Drawing.Point(6, 900)
        Me.dgdZenkiMeisai.MaxMRows = 1
        Me.dgdZenkiMeisai.Name = "dgdZenkiMeisai"
        Me.dgdZenkiMeisai.RowFooters.MaxMFooters = 1
        Me.dgdZenkiMeisai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdZenkiMeisai.RowHeaders.Highlight = False
        Me.dgdZenkiMeisai.RowHeaders.MaxMHeaders = 1
        Me.dgdZenkiMeisai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdZenkiMeisai.Size = New System.Drawing.Size(805, 424)
        Me.dgdZenkiMeisai.TabIndex = 1916
        Me.dgdZenkiMeisai.Text = "JalnorexMultiRowSheet2"
        Me.dgdZenkiMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(144, 448)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 423)
        Me.JalnorexLine23.TabIndex = 1910
        Me.JalnorexLine23.TabStop = False
        '
        'lblMaru3
        '
        Me.lblMaru3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru3.Location = New System.Drawing.Point(392, 200)
        Me.lblMaru3.Name = "lblMaru3"
        Me.lblMaru3.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru3.TabIndex = 518
        Me.lblMaru3.Text = "③"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(387, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine10.TabIndex = 514
        Me.JalnorexLine10.TabStop = False
        '
        'lblTokuteiKabuChoboRatePercent
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboRatePercent.Appearance = Appearance12
        Me.lblTokuteiKabuChoboRatePercent.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboRatePercent.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboRatePercent.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboRatePercent.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboRatePercent.Location = New System.Drawing.Point(787, 295)
        Me.lblTokuteiKabuChoboRatePercent.Name = "lblTokuteiKabuChoboRatePercent"
        Me.lblTokuteiKabuChoboRatePercent.Size = New System.Drawing.Size(16, 16)
        Me.lblTokuteiKabuChoboRatePercent.TabIndex = 1898
        Me.lblTokuteiKabuChoboRatePercent.Text = "％"
        '
        'lblTokuteiKabuChoboKojoGakuEn
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboKojoGakuEn.Appearance = Appearance1
        Me.lblTokuteiKabuChoboKojoGakuEn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboKojoGakuEn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboKojoGakuEn.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboKojoGakuEn.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboKojoGakuEn.Location = New System.Drawing.Point(787, 343)
        Me.lblTokuteiKabuChoboKojoGakuEn.Name = "lblTokuteiKabuChoboKojoGakuEn"
        Me.lblTokuteiKabuChoboKojoGakuEn.Size = New System.Drawing.Size(16, 16)
        Me.lblTokuteiKabuChoboKojoGakuEn.TabIndex = 1897
        Me.lblTokuteiKabuChoboKojoGakuEn.Text = "円"
        '
        'lblShisanChoboGakuEn2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShisanChoboGakuEn2.Appearance = Appearance2
        Me.lblShisanChoboGakuEn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanChoboGakuEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanChoboGakuEn2.JustifyPaddingLeft = 5
        Me.lblShisanChoboGakuEn2.JustifyPaddingRight = 5
        Me.lblShisanChoboGakuEn2.Location = New System.Drawing.Point(787, 103)
        Me.lblShisanChoboGakuEn2.Name = "lblShisanChoboGakuEn2"
        Me.lblShisanChoboGakuEn2.Size = New System.Drawing.Size(16, 16)
        Me.lblShisanChoboGakuEn2.TabIndex = 1896
        Me.lblShisanChoboGakuEn2.Text = "円"
        '
        'lblShisanChoboGakuEn1
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShisanChoboGakuEn1.Appearance = Appearance3
        Me.lblShisanChoboGakuEn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanChoboGakuEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanChoboGakuEn1.JustifyPaddingLeft = 5
        Me.lblShisanChoboGakuEn1.JustifyPaddingRight = 5
        Me.lblShisanChoboGakuEn1.Location = New System.Drawing.Point(582, 103)
        Me.lblShisanChoboGakuEn1.Name = "lblShisanChoboGakuEn1"
        Me.lblShisanChoboGakuEn1.Size = New System.Drawing.Size(16, 16)
        Me.lblShisanChoboGakuEn1.TabIndex = 1895
        Me.lblShisanChoboGakuEn1.Text = "円"
        '
        'lblTokuteiKabuChoboGaku3m
        '
        Me.lblTokuteiKabuChoboGaku3m.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboGaku3m.Font = New System.Drawing.Font("MS UI Gothic", 13.25!)
        Me.lblTokuteiKabuChoboGaku3m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokuteiKabuChoboGaku3m.Location = New System.Drawing.Point(355, 260)
        Me.lblTokuteiKabuChoboGaku3m.Name = "lblTokuteiKabuChoboGaku3m"
        Me.lblTokuteiKabuChoboGaku3m.Size = New System.Drawing.Size(24, 16)
        Me.lblTokuteiKabuChoboGaku3m.TabIndex = 1893
        Me.lblTokuteiKabuChoboGaku3m.TabStop = False
        Me.lblTokuteiKabuChoboGaku3m.Text = "○"
        Me.lblTokuteiKabuChoboGaku3m.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTokuteiKabuChoboGaku3s
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboGaku3s.Appearance = Appearance4
        Me.lblTokuteiKabuChoboGaku3s.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboGaku3s.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblTokuteiKabuChoboGaku3s.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboGaku3s.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboGaku3s.Location = New System.Drawing.Point(360, 260)
        Me.lblTokuteiKabuChoboGaku3s.Name = "lblTokuteiKabuChoboGaku3s"
        Me.lblTokuteiKabuChoboGaku3s.Size = New System.Drawing.Size(17, 17)
        Me.lblTokuteiKabuChoboGaku3s.TabIndex = 1894
        Me.lblTokuteiKabuChoboGaku3s.Text = "22"
        '
        'lblTokuteiKabuChoboGaku2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboGaku2.Appearance = Appearance5
        Me.lblTokuteiKabuChoboGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboGaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboGaku2.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboGaku2.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboGaku2.Location = New System.Drawing.Point(298, 249)
        Me.lblTokuteiKabuChoboGaku2.Name = "lblTokuteiKabuChoboGaku2"
        Me.lblTokuteiKabuChoboGaku2.Size = New System.Drawing.Size(52, 40)
        Me.lblTokuteiKabuChoboGaku2.TabIndex = 1884
        Me.lblTokuteiKabuChoboGaku2.Text = "⑯又は"
        '
        'lblShisanGaku2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShisanGaku2.Appearance = Appearance6
        Me.lblShisanGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanGaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanGaku2.JustifyFull = True
        Me.lblShisanGaku2.JustifyPaddingLeft = 5
        Me.lblShisanGaku2.JustifyPaddingRight = 5
        Me.lblShisanGaku2.Location = New System.Drawing.Point(221, 203)
        Me.lblShisanGaku2.Name = "lblShisanGaku2"
        Me.lblShisanGaku2.Size = New System.Drawing.Size(176, 36)
        Me.lblShisanGaku2.TabIndex = 1883
        Me.lblShisanGaku2.Text = "（①－②）又は（⑤－⑥）"
        '
        'lblZenkiJigyoNendoMidashi
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblZenkiJigyoNendoMidashi.Appearance = Appearance7
        Me.lblZenkiJigyoNendoMidashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiJigyoNendoMidashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiJigyoNendoMidashi.JustifyFull = True
        Me.lblZenkiJigyoNendoMidashi.JustifyPaddingLeft = 5
        Me.lblZenkiJigyoNendoMidashi.JustifyPaddingRight = 5
        Me.lblZenkiJigyoNendoMidashi.Location = New System.Drawing.Point(323, 876)
        Me.lblZenkiJigyoNendoMidashi.Name = "lblZenkiJigyoNendoMidashi"
        Me.lblZenkiJigyoNendoMidashi.Size = New System.Drawing.Size(163, 24)
        Me.lblZenkiJigyoNendoMidashi.TabIndex = 672
        Me.lblZenkiJigyoNendoMidashi.Text = "前事業年度"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(3, 872)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine33.TabIndex = 663
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(3, 422)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine13.TabIndex = 564
        Me.JalnorexLine13.TabStop = False
        '
        'lblToukiJigyoNendoMidashi
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblToukiJigyoNendoMidashi.Appearance = Appearance8
        Me.lblToukiJigyoNendoMidashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblToukiJigyoNendoMidashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiJigyoNendoMidashi.JustifyFull = True
        Me.lblToukiJigyoNendoMidashi.JustifyPaddingLeft = 5
        Me.lblToukiJigyoNendoMidashi.JustifyPaddingRight = 5
        Me.lblToukiJigyoNendoMidashi.Location = New System.Drawing.Point(323, 417)
        Me.lblToukiJigyoNendoMidashi.Name = "lblToukiJigyoNendoMidashi"
        Me.lblToukiJigyoNendoMidashi.Size = New System.Drawing.Size(163, 36)
        Me.lblToukiJigyoNendoMidashi.TabIndex = 563
        Me.lblToukiJigyoNendoMidashi.Text = "当該事業年度"
        '
        'lblTokuKogaishaMeisai
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokuKogaishaMeisai.Appearance = Appearance9
        Me.lblTokuKogaishaMeisai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuKogaishaMeisai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuKogaishaMeisai.JustifyFull = True
        Me.lblTokuKogaishaMeisai.JustifyPaddingLeft = 5
        Me.lblTokuKogaishaMeisai.JustifyPaddingRight = 5
        Me.lblTokuKogaishaMeisai.Location = New System.Drawing.Point(325, 395)
        Me.lblTokuKogaishaMeisai.Name = "lblTokuKogaishaMeisai"
        Me.lblTokuKogaishaMeisai.Size = New System.Drawing.Size(163, 24)
        Me.lblTokuKogaishaMeisai.TabIndex = 562
        Me.lblTokuKogaishaMeisai.Text = "特定子会社の明細"
        '
        'txtTokuteiKabuChoboKojoGaku
        '
        Me.txtTokuteiKabuChoboKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKabuChoboKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKabuChoboKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTokuteiKabuChoboKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKabuChoboKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKabuChoboKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKabuChoboKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKabuChoboKojoGaku.Location = New System.Drawing.Point(627, 362)
        Me.txtTokuteiKabuChoboKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKabuChoboKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKabuChoboKojoGaku.Name = "txtTokuteiKabuChoboKojoGaku"
        Me.txtTokuteiKabuChoboKojoGaku.ReadOnly = True
        Me.txtTokuteiKabuChoboKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtTokuteiKabuChoboKojoGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtTokuteiKabuChoboKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKabuChoboKojoGaku.TabIndex = 0
        Me.txtTokuteiKabuChoboKojoGaku.TabStop = False
        Me.txtTokuteiKabuChoboKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtTokuteiKabuChoboKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKabuChoboKojoGaku.Value = Nothing
        '
        'txtTokuteiKabuChoboRate
        '
        Me.txtTokuteiKabuChoboRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKabuChoboRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKabuChoboRate.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTokuteiKabuChoboRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtTokuteiKabuChoboRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKabuChoboRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKabuChoboRate.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtTokuteiKabuChoboRate.Location = New System.Drawing.Point(627, 314)
        Me.txtTokuteiKabuChoboRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtTokuteiKabuChoboRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.txtTokuteiKabuChoboRate.Name = "txtTokuteiKabuChoboRate"
        Me.txtTokuteiKabuChoboRate.ReadOnly = True
        Me.txtTokuteiKabuChoboRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtTokuteiKabuChoboRate.Size = New System.Drawing.Size(176, 21)
        Me.txtTokuteiKabuChoboRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKabuChoboRate.TabIndex = 0
        Me.txtTokuteiKabuChoboRate.TabStop = False
        Me.txtTokuteiKabuChoboRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtTokuteiKabuChoboRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKabuChoboRate.Value = Nothing
        '
        'txtZenkiTokuteiKabuChoboGaku
        '
        Me.txtZenkiTokuteiKabuChoboGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiTokuteiKabuChoboGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiTokuteiKabuChoboGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZenkiTokuteiKabuChoboGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiTokuteiKabuChoboGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiTokuteiKabuChoboGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiTokuteiKabuChoboGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiTokuteiKabuChoboGaku.Location = New System.Drawing.Point(627, 266)
        Me.txtZenkiTokuteiKabuChoboGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiTokuteiKabuChoboGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiTokuteiKabuChoboGaku.Name = "txtZenkiTokuteiKabuChoboGaku"
        Me.txtZenkiTokuteiKabuChoboGaku.ReadOnly = True
        Me.txtZenkiTokuteiKabuChoboGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtZenkiTokuteiKabuChoboGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtZenkiTokuteiKabuChoboGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiTokuteiKabuChoboGaku.TabIndex = 0
        Me.txtZenkiTokuteiKabuChoboGaku.TabStop = False
        Me.txtZenkiTokuteiKabuChoboGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZenkiTokuteiKabuChoboGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenkiTokuteiKabuChoboGaku.Value = Nothing
        '
        'txtToukiTokuteiKabuChoboGaku
        '
        Me.txtToukiTokuteiKabuChoboGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiTokuteiKabuChoboGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiTokuteiKabuChoboGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToukiTokuteiKabuChoboGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiTokuteiKabuChoboGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiTokuteiKabuChoboGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiTokuteiKabuChoboGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiTokuteiKabuChoboGaku.Location = New System.Drawing.Point(419, 266)
        Me.txtToukiTokuteiKabuChoboGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiTokuteiKabuChoboGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiTokuteiKabuChoboGaku.Name = "txtToukiTokuteiKabuChoboGaku"
        Me.txtToukiTokuteiKabuChoboGaku.ReadOnly = True
        Me.txtToukiTokuteiKabuChoboGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtToukiTokuteiKabuChoboGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtToukiTokuteiKabuChoboGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiTokuteiKabuChoboGaku.TabIndex = 0
        Me.txtToukiTokuteiKabuChoboGaku.TabStop = False
        Me.txtToukiTokuteiKabuChoboGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtToukiTokuteiKabuChoboGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiTokuteiKabuChoboGaku.Value = Nothing
        '
        'txtZenkiShisanGaku
        '
        Me.txtZenkiShisanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiShisanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShisanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZenkiShisanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiShisanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShisanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShisanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiShisanGaku.Location = New System.Drawing.Point(627, 218)
        Me.txtZenkiShisanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShisanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShisanGaku.Name = "txtZenkiShisanGaku"
        Me.txtZenkiShisanGaku.ReadOnly = True
        Me.txtZenkiShisanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtZenkiShisanGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtZenkiShisanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShisanGaku.TabIndex = 0
        Me.txtZenkiShisanGaku.TabStop = False
        Me.txtZenkiShisanGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZenkiShisanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenkiShisanGaku.Value = Nothing
        '
        'txtToukiShisanGaku
        '
        Me.txtToukiShisanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiShisanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiShisanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToukiShisanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiShisanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiShisanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiShisanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiShisanGaku.Location = New System.Drawing.Point(419, 218)
        Me.txtToukiShisanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiShisanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiShisanGaku.Name = "txtToukiShisanGaku"
        Me.txtToukiShisanGaku.ReadOnly = True
        Me.txtToukiShisanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtToukiShisanGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtToukiShisanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiShisanGaku.TabIndex = 0
        Me.txtToukiShisanGaku.TabStop = False
        Me.txtToukiShisanGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtToukiShisanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiShisanGaku.Value = Nothing
        '
        'txtZenkiShasaiGaku
        '
        Me.txtZenkiShasaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShasaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZenkiShasaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShasaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShasaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShasaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZenkiShasaiGaku.Location = New System.Drawing.Point(627, 170)
        Me.txtZenkiShasaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShasaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShasaiGaku.Name = "txtZenkiShasaiGaku"
        Me.txtZenkiShasaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtZenkiShasaiGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtZenkiShasaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShasaiGaku.TabIndex = 5
        Me.txtZenkiShasaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZenkiShasaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenkiShasaiGaku.Value = Nothing
        '
        'txtToukiShasaiGaku
        '
        Me.txtToukiShasaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiShasaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToukiShasaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiShasaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiShasaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiShasaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToukiShasaiGaku.Location = New System.Drawing.Point(419, 170)
        Me.txtToukiShasaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiShasaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiShasaiGaku.Name = "txtToukiShasaiGaku"
        Me.txtToukiShasaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtToukiShasaiGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtToukiShasaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiShasaiGaku.TabIndex = 1
        Me.txtToukiShasaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtToukiShasaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiShasaiGaku.Value = Nothing
        '
        'txtZenkiShisanChoboGaku
        '
        Me.txtZenkiShisanChoboGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShisanChoboGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZenkiShisanChoboGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShisanChoboGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShisanChoboGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShisanChoboGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZenkiShisanChoboGaku.Location = New System.Drawing.Point(627, 122)
        Me.txtZenkiShisanChoboGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShisanChoboGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShisanChoboGaku.Name = "txtZenkiShisanChoboGaku"
        Me.txtZenkiShisanChoboGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtZenkiShisanChoboGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtZenkiShisanChoboGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShisanChoboGaku.TabIndex = 4
        Me.txtZenkiShisanChoboGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZenkiShisanChoboGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenkiShisanChoboGaku.Value = Nothing
        '
        'txtToukiShisanChoboGaku
        '
        Me.txtToukiShisanChoboGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiShisanChoboGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToukiShisanChoboGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiShisanChoboGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiShisanChoboGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiShisanChoboGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToukiShisanChoboGaku.Location = New System.Drawing.Point(419, 122)
        Me.txtToukiShisanChoboGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiShisanChoboGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiShisanChoboGaku.Name = "txtToukiShisanChoboGaku"
        Me.txtToukiShisanChoboGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtToukiShisanChoboGaku.Size = New System.Drawing.Size(176, 21)
        Me.txtToukiShisanChoboGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiShisanChoboGaku.TabIndex = 0
        Me.txtToukiShisanChoboGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtToukiShisanChoboGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiShisanChoboGaku.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(3, 293)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine12.TabIndex = 550
        Me.JalnorexLine12.TabStop = False
        '
        'lblMaru10
        '
        Me.lblMaru10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru10.Location = New System.Drawing.Point(392, 343)
        Me.lblMaru10.Name = "lblMaru10"
        Me.lblMaru10.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru10.TabIndex = 525
        Me.lblMaru10.Text = "⑩"
        '
        'lblMaru9
        '
        Me.lblMaru9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru9.Location = New System.Drawing.Point(392, 295)
        Me.lblMaru9.Name = "lblMaru9"
        Me.lblMaru9.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru9.TabIndex = 524
        Me.lblMaru9.Text = "⑨"
        '
        'lblMaru8
        '
        Me.lblMaru8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru8.Location = New System.Drawing.Point(602, 247)
        Me.lblMaru8.Name = "lblMaru8"
        Me.lblMaru8.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru8.TabIndex = 523
        Me.lblMaru8.Text = "⑧"
        '
        'lblMaru7
        '
        Me.lblMaru7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru7.Location = New System.Drawing.Point(602, 199)
        Me.lblMaru7.Name = "lblMaru7"
        Me.lblMaru7.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru7.TabIndex = 522
        Me.lblMaru7.Text = "⑦"
        Me.lblMaru7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblMaru6
        '
        Me.lblMaru6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru6.Location = New System.Drawing.Point(602, 151)
        Me.lblMaru6.Name = "lblMaru6"
        Me.lblMaru6.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru6.TabIndex = 521
        Me.lblMaru6.Text = "⑥"
        '
        'lblMaru5
        '
        Me.lblMaru5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru5.Location = New System.Drawing.Point(602, 103)
        Me.lblMaru5.Name = "lblMaru5"
        Me.lblMaru5.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru5.TabIndex = 520
        Me.lblMaru5.Text = "⑤"
        '
        'lblMaru4
        '
        Me.lblMaru4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru4.Location = New System.Drawing.Point(392, 247)
        Me.lblMaru4.Name = "lblMaru4"
        Me.lblMaru4.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru4.TabIndex = 519
        Me.lblMaru4.Text = "④"
        '
        'lblMaru2
        '
        Me.lblMaru2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru2.Location = New System.Drawing.Point(392, 152)
        Me.lblMaru2.Name = "lblMaru2"
        Me.lblMaru2.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru2.TabIndex = 517
        Me.lblMaru2.Text = "②"
        '
        'lblMaru1
        '
        Me.lblMaru1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru1.Location = New System.Drawing.Point(392, 104)
        Me.lblMaru1.Name = "lblMaru1"
        Me.lblMaru1.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru1.TabIndex = 516
        Me.lblMaru1.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(600, 2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine11.TabIndex = 515
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(3, 387)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(810, 2)
        Me.JalnorexLine9.TabIndex = 513
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(3, 339)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine8.TabIndex = 512
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(3, 291)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine7.TabIndex = 511
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(3, 243)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine6.TabIndex = 510
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(3, 195)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine5.TabIndex = 509
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(3, 147)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine4.TabIndex = 508
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(3, 101)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine3.TabIndex = 507
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 51)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine2.TabIndex = 506
        Me.JalnorexLine2.TabStop = False
        '
        'lblTokuteiKabuChoboKojoGaku2
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboKojoGaku2.Appearance = Appearance21
        Me.lblTokuteiKabuChoboKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboKojoGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboKojoGaku2.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboKojoGaku2.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboKojoGaku2.Location = New System.Drawing.Point(23, 363)
        Me.lblTokuteiKabuChoboKojoGaku2.Name = "lblTokuteiKabuChoboKojoGaku2"
        Me.lblTokuteiKabuChoboKojoGaku2.Size = New System.Drawing.Size(368, 16)
        Me.lblTokuteiKabuChoboKojoGaku2.TabIndex = 505
        Me.lblTokuteiKabuChoboKojoGaku2.Text = "別表5の2⑭×（④＋⑧) ／ （③＋⑦）"
        '
        'lblTokuteiKabuChoboKojoGaku1
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboKojoGaku1.Appearance = Appearance20
        Me.lblTokuteiKabuChoboKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboKojoGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboKojoGaku1.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboKojoGaku1.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboKojoGaku1.Location = New System.Drawing.Point(9, 347)
        Me.lblTokuteiKabuChoboKojoGaku1.Name = "lblTokuteiKabuChoboKojoGaku1"
        Me.lblTokuteiKabuChoboKojoGaku1.Size = New System.Drawing.Size(368, 16)
        Me.lblTokuteiKabuChoboKojoGaku1.TabIndex = 504
        Me.lblTokuteiKabuChoboKojoGaku1.Text = "特定子会社の株式等に係る控除額"
        '
        'lblTokuteiKabuChoboRate2
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboRate2.Appearance = Appearance18
        Me.lblTokuteiKabuChoboRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboRate2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboRate2.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboRate2.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboRate2.Location = New System.Drawing.Point(23, 315)
        Me.lblTokuteiKabuChoboRate2.Name = "lblTokuteiKabuChoboRate2"
        Me.lblTokuteiKabuChoboRate2.Size = New System.Drawing.Size(368, 16)
        Me.lblTokuteiKabuChoboRate2.TabIndex = 503
        Me.lblTokuteiKabuChoboRate2.Text = "（④＋⑧) ／ （③＋⑦）"
        '
        'lblShasaiGaku2
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShasaiGaku2.Appearance = Appearance19
        Me.lblShasaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShasaiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShasaiGaku2.JustifyPaddingLeft = 5
        Me.lblShasaiGaku2.JustifyPaddingRight = 5
        Me.lblShasaiGaku2.Location = New System.Drawing.Point(9, 173)
        Me.lblShasaiGaku2.Name = "lblShasaiGaku2"
        Me.lblShasaiGaku2.Size = New System.Drawing.Size(376, 16)
        Me.lblShasaiGaku2.TabIndex = 501
        Me.lblShasaiGaku2.Text = "社債の金額等" & Space(3) & StrDup(26, ChrW(&H3000)) & Space(9) & StrDup(10, ChrW(&H3000)) & Space(12)
        '
        'lblTokuteiKabuChoboRate1
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboRate1.Appearance = Appearance16
        Me.lblTokuteiKabuChoboRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboRate1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboRate1.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboRate1.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboRate1.Location = New System.Drawing.Point(9, 299)
        Me.lblTokuteiKabuChoboRate1.Name = "lblTokuteiKabuChoboRate1"
        Me.lblTokuteiKabuChoboRate1.Size = New System.Drawing.Size(368, 16)
        Me.lblTokuteiKabuChoboRate1.TabIndex = 499
        Me.lblTokuteiKabuChoboRate1.Text = "総資産価額に占める特定子会社の株式等の帳簿価額の割合"
        '
        'lblTokuteiKabuChoboGaku1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTokuteiKabuChoboGaku1.Appearance = Appearance17
        Me.lblTokuteiKabuChoboGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKabuChoboGaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKabuChoboGaku1.JustifyPaddingLeft = 5
        Me.lblTokuteiKabuChoboGaku1.JustifyPaddingRight = 5
        Me.lblTokuteiKabuChoboGaku1.Location = New System.Drawing.Point(9, 251)
        Me.lblTokuteiKabuChoboGaku1.Name = "lblTokuteiKabuChoboGaku1"
        Me.lblTokuteiKabuChoboGaku1.Size = New System.Drawing.Size(224, 36)
        Me.lblTokuteiKabuChoboGaku1.TabIndex = 498
        Me.lblTokuteiKabuChoboGaku1.Text = "特定子会社の株式等の帳簿価額" & ChrW(&H3000)
        '
        'lblShisanGaku1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShisanGaku1.Appearance = Appearance10
        Me.lblShisanGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanGaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanGaku1.JustifyPaddingLeft = 5
        Me.lblShisanGaku1.JustifyPaddingRight = 5
        Me.lblShisanGaku1.Location = New System.Drawing.Point(9, 203)
        Me.lblShisanGaku1.Name = "lblShisanGaku1"
        Me.lblShisanGaku1.Size = New System.Drawing.Size(112, 36)
        Me.lblShisanGaku1.TabIndex = 497
        Me.lblShisanGaku1.Text = "総資産価額"
        '
        'lblShasaiGaku1
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblShasaiGaku1.Appearance = Appearance22
        Me.lblShasaiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShasaiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShasaiGaku1.JustifyFull = True
        Me.lblShasaiGaku1.JustifyPaddingRight = 5
        Me.lblShasaiGaku1.Location = New System.Drawing.Point(9, 155)
        Me.lblShasaiGaku1.Name = "lblShasaiGaku1"
        Me.lblShasaiGaku1.Size = New System.Drawing.Size(384, 16)
        Me.lblShasaiGaku1.TabIndex = 496
        Me.lblShasaiGaku1.Text = "特定子会社に対する貸付金及び保有する特定子会社の発行する"
        '
        'lblShisanChoboGaku
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblShisanChoboGaku.Appearance = Appearance15
        Me.lblShisanChoboGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanChoboGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanChoboGaku.JustifyPaddingLeft = 5
        Me.lblShisanChoboGaku.JustifyPaddingRight = 5
        Me.lblShisanChoboGaku.Location = New System.Drawing.Point(9, 107)
        Me.lblShisanChoboGaku.Name = "lblShisanChoboGaku"
        Me.lblShisanChoboGaku.Size = New System.Drawing.Size(163, 36)
        Me.lblShisanChoboGaku.TabIndex = 495
        Me.lblShisanChoboGaku.Text = "総資産の帳簿価額"
        '
        'lblJigyoNendo
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = Appearance14
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo.JustifyPaddingLeft = 5
        Me.lblJigyoNendo.JustifyPaddingRight = 5
        Me.lblJigyoNendo.Location = New System.Drawing.Point(9, 59)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(240, 36)
        Me.lblJigyoNendo.TabIndex = 494
        Me.lblJigyoNendo.Text = "事業年度"
        '
        'lblZenkiJigyoNendo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZenkiJigyoNendo.Appearance = Appearance11
        Me.lblZenkiJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiJigyoNendo.JustifyFull = True
        Me.lblZenkiJigyoNendo.JustifyPaddingLeft = 5
        Me.lblZenkiJigyoNendo.JustifyPaddingRight = 5
        Me.lblZenkiJigyoNendo.Location = New System.Drawing.Point(625, 11)
        Me.lblZenkiJigyoNendo.Name = "lblZenkiJigyoNendo"
        Me.lblZenkiJigyoNendo.Size = New System.Drawing.Size(163, 36)
        Me.lblZenkiJigyoNendo.TabIndex = 493
        Me.lblZenkiJigyoNendo.Text = "前事業年度"
        '
        'lblToukiJigyoNendo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblToukiJigyoNendo.Appearance = Appearance13
        Me.lblToukiJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblToukiJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiJigyoNendo.JustifyFull = True
        Me.lblToukiJigyoNendo.JustifyPaddingLeft = 5
        Me.lblToukiJigyoNendo.JustifyPaddingRight = 5
        Me.lblToukiJigyoNendo.Location = New System.Drawing.Point(413, 11)
        Me.lblToukiJigyoNendo.Name = "lblToukiJigyoNendo"
        Me.lblToukiJigyoNendo.Size = New System.Drawing.Size(163, 36)
        Me.lblToukiJigyoNendo.TabIndex = 492
        Me.lblToukiJigyoNendo.Text = "当該事業年度"
        '
        'lblKbn
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance23
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 5
        Me.lblKbn.JustifyPaddingRight = 5
        Me.lblKbn.Location = New System.Drawing.Point(123, 11)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(163, 36)
        Me.lblKbn.TabIndex = 491
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.outline
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(810, 1325)
        Me.JalnorexLine1.TabIndex = 70
        Me.JalnorexLine1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(584, 22)
        Me.lblTitle.TabIndex = 85
        Me.lblTitle.Text = "第六号様式別表五の二の四" & ChrW(&H3000) & "特定子会社の株式等に係る控除額に関する計算書"
        '
        'SubsidyDeductionForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Name = "frmHtsC06x05x02x04"
        Me.ReportClassName = New String() {"HtsC06x05x02x04Edit"}
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtToukiJigyoNendoDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiJigyoNendoDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdToukiMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdZenkiMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKabuChoboKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKabuChoboRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiTokuteiKabuChoboGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiTokuteiKabuChoboGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShisanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiShisanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShasaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiShasaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShisanChoboGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiShisanChoboGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
