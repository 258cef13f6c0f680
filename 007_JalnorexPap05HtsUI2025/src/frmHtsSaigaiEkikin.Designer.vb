Partial Class frmHtsSaigaiEkikin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsSaigaiEkikin))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdSaigaiEkikinMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSaigaiEkikinMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblToukiSonkinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenHiyouKingakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenDateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenKoujiNameNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblToukiSonkinSannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblToukiSonkinSannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenHiyouKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenHiyouKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenKoujiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHisaiShisanSaimoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHisaiShisanSaimoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHisaiShisanAddless = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHisaiShisanName2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHisaiShisanName1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHisaiShisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.chkLastTorikuzushiNendoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.txtKimatsuSaigaiTokubetsuZandaka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiEkikinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiEkikinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSashihikiKimatsuGenzaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiTorikuzushiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShuzenIgaiTorikuzushiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShuzenTorikuzushiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKishuGenzaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZeimuKeisanTokubetsuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKishuGenzaiGakuEn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTorikuzushiGakuEn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuGenzaiGakuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtEkikinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtYoTorikuzushiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtLastTorikuzushiNendoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtHokenkinHotenGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTorikuzushiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShuzenLateKanryoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtShuzenLateKanryoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtSaigaiAfter1YearDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtSaigaiDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.lblKimatsuSaigaiTokubetsuZandakaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiEkikinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiEkikinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKimatsuGenzaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiTorikuzushiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenIgaiTorikuzushiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenTorikuzushiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuGenzaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEkikinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYoTorikuzushiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblLastTorikuzushiNendoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHokenkinHotenGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTorikuzushiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenLateKanryoNendoNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiAfter1YearDateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiDateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiEkikinMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKimatsuSaigaiTokubetsuZandaka2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKimatsuSaigaiTokubetsuZandaka1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiEkikinSannyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiEkikinSannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiEkikinSannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiEkikinSannyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiEkikinSannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiEkikinSannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKimatsuGenzaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKimatsuGenzaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiTorikuzushiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiTorikuzushiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenIgaiTorikuzushiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenIgaiTorikuzushiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenTorikuzushiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenTorikuzushiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGensan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiTorikuzushiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuGenzaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeimuKeisanTokubetsuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiGakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiEkikinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEkikinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYoTorikuzushiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblLastTorikuzushiNendoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblLastTorikuzushiNendoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHokenkinHotenGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHokenkinHotenGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTorikuzushiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTorikuzushiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenLateKanryoNendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuzenLateKanryoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiAfter1YearDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.dgdSaigaiEkikinMeisai.SuspendLayout
        CType(Me.shtSaigaiEkikinMeisai,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlMain.SuspendLayout
        CType(Me.chkLastTorikuzushiNendoKbn,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKimatsuSaigaiTokubetsuZandaka,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTokiEkikinSannyuGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtZenkiEkikinSannyuGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSashihikiKimatsuGenzaiGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTokiTorikuzushiTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtShuzenIgaiTorikuzushiGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtShuzenTorikuzushiGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKishuGenzaiGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtZeimuKeisanTokubetsuGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtEkikinSannyuGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtYoTorikuzushiGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLastTorikuzushiNendoGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHokenkinHotenGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTorikuzushiGaku,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.gpbKoteiGuide,System.ComponentModel.ISupportInitialize).BeginInit
        Me.gpbKoteiGuide.SuspendLayout
        Me.SuspendLayout
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 29
        '
        'dgdSaigaiEkikinMeisai
        '
        Me.dgdSaigaiEkikinMeisai.AllowTabsResize = false
        Me.dgdSaigaiEkikinMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdSaigaiEkikinMeisai.Controls.Add(Me.shtSaigaiEkikinMeisai)
        Me.dgdSaigaiEkikinMeisai.KeepHighlighted = false
        Me.dgdSaigaiEkikinMeisai.Location = New System.Drawing.Point(264, 510)
        Me.dgdSaigaiEkikinMeisai.Name = "dgdSaigaiEkikinMeisai"
        Me.dgdSaigaiEkikinMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdSaigaiEkikinMeisai.ShowTabs = false
        Me.dgdSaigaiEkikinMeisai.Size = New System.Drawing.Size(562, 471)
        Me.dgdSaigaiEkikinMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.dgdSaigaiEkikinMeisai.TabIndex = 88
        '
        'shtSaigaiEkikinMeisai
        '
        Me.shtSaigaiEkikinMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSaigaiEkikinMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSaigaiEkikinMeisai.Data = CType(resources.GetObject("shtSaigaiEkikinMeisai.Data"),GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSaigaiEkikinMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.TextBox
        Me.shtSaigaiEkikinMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSaigaiEkikinMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSaigaiEkikinMeisai.Location = New System.Drawing.Point(1, 1)
        Me.shtSaigaiEkikinMeisai.Name = "shtSaigaiEkikinMeisai"
        Me.shtSaigaiEkikinMeisai.Size = New System.Drawing.Size(560, 452)
        Me.shtSaigaiEkikinMeisai.TabIndex = 15
        Me.shtSaigaiEkikinMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = true
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.pnlMain.Controls.Add(Me.lblToukiSonkinSannyuGakuNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenHiyouKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenDateNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenKoujiNameNo)
        Me.pnlMain.Controls.Add(Me.lblToukiSonkinSannyuGaku2)
        Me.pnlMain.Controls.Add(Me.lblToukiSonkinSannyuGaku1)
        Me.pnlMain.Controls.Add(Me.lblShuzenHiyouKingaku2)
        Me.pnlMain.Controls.Add(Me.lblShuzenHiyouKingaku1)
        Me.pnlMain.Controls.Add(Me.lblShuzenDate)
        Me.pnlMain.Controls.Add(Me.lblShuzenKoujiName)
        Me.pnlMain.Controls.Add(Me.lblHisaiShisanSaimoku2)
        Me.pnlMain.Controls.Add(Me.lblHisaiShisanSaimoku1)
        Me.pnlMain.Controls.Add(Me.lblHisaiShisanAddless)
        Me.pnlMain.Controls.Add(Me.lblHisaiShisanName2)
        Me.pnlMain.Controls.Add(Me.lblHisaiShisanName1)
        Me.pnlMain.Controls.Add(Me.lblHisaiShisan)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.chkLastTorikuzushiNendoKbn)
        Me.pnlMain.Controls.Add(Me.txtKimatsuSaigaiTokubetsuZandaka)
        Me.pnlMain.Controls.Add(Me.txtTokiEkikinSannyuGaku)
        Me.pnlMain.Controls.Add(Me.txtZenkiEkikinSannyuGaku)
        Me.pnlMain.Controls.Add(Me.txtSashihikiKimatsuGenzaiGaku)
        Me.pnlMain.Controls.Add(Me.txtTokiTorikuzushiTotal)
        Me.pnlMain.Controls.Add(Me.txtShuzenIgaiTorikuzushiGaku)
        Me.pnlMain.Controls.Add(Me.txtShuzenTorikuzushiGaku)
        Me.pnlMain.Controls.Add(Me.txtKishuGenzaiGaku)
        Me.pnlMain.Controls.Add(Me.txtZeimuKeisanTokubetsuGaku)
        Me.pnlMain.Controls.Add(Me.lblKishuGenzaiGakuEn)
        Me.pnlMain.Controls.Add(Me.lblTorikuzushiGakuEn)
        Me.pnlMain.Controls.Add(Me.lblKishuGenzaiGakuUchi)
        Me.pnlMain.Controls.Add(Me.txtEkikinSannyuGaku)
        Me.pnlMain.Controls.Add(Me.txtYoTorikuzushiGaku)
        Me.pnlMain.Controls.Add(Me.txtLastTorikuzushiNendoGaku)
        Me.pnlMain.Controls.Add(Me.txtHokenkinHotenGaku)
        Me.pnlMain.Controls.Add(Me.txtTorikuzushiGaku)
        Me.pnlMain.Controls.Add(Me.txtShuzenLateKanryoNendoTo)
        Me.pnlMain.Controls.Add(Me.txtShuzenLateKanryoNendoFrom)
        Me.pnlMain.Controls.Add(Me.txtSaigaiAfter1YearDate)
        Me.pnlMain.Controls.Add(Me.txtSaigaiDate)
        Me.pnlMain.Controls.Add(Me.lblKimatsuSaigaiTokubetsuZandakaNo)
        Me.pnlMain.Controls.Add(Me.lblTokiEkikinSannyuGakuNo)
        Me.pnlMain.Controls.Add(Me.lblZenkiEkikinSannyuGakuNo)
        Me.pnlMain.Controls.Add(Me.lblSashihikiKimatsuGenzaiGakuNo)
        Me.pnlMain.Controls.Add(Me.lblTokiTorikuzushiTotalNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenIgaiTorikuzushiGakuNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenTorikuzushiGakuNo)
        Me.pnlMain.Controls.Add(Me.lblKishuGenzaiGakuNo)
        Me.pnlMain.Controls.Add(Me.lblEkikinSannyuGakuNo)
        Me.pnlMain.Controls.Add(Me.lblYoTorikuzushiGakuNo)
        Me.pnlMain.Controls.Add(Me.lblLastTorikuzushiNendoGakuNo)
        Me.pnlMain.Controls.Add(Me.lblHokenkinHotenGakuNo)
        Me.pnlMain.Controls.Add(Me.lblTorikuzushiGakuNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenLateKanryoNendoNo)
        Me.pnlMain.Controls.Add(Me.lblSaigaiAfter1YearDateNo)
        Me.pnlMain.Controls.Add(Me.lblSaigaiDateNo)
        Me.pnlMain.Controls.Add(Me.lblSaigaiEkikinMeisai)
        Me.pnlMain.Controls.Add(Me.lblKimatsuSaigaiTokubetsuZandaka2)
        Me.pnlMain.Controls.Add(Me.lblKimatsuSaigaiTokubetsuZandaka1)
        Me.pnlMain.Controls.Add(Me.lblTokiEkikinSannyuGaku3)
        Me.pnlMain.Controls.Add(Me.lblTokiEkikinSannyuGaku2)
        Me.pnlMain.Controls.Add(Me.lblTokiEkikinSannyuGaku1)
        Me.pnlMain.Controls.Add(Me.lblZenkiEkikinSannyuGaku3)
        Me.pnlMain.Controls.Add(Me.lblZenkiEkikinSannyuGaku2)
        Me.pnlMain.Controls.Add(Me.lblZenkiEkikinSannyuGaku1)
        Me.pnlMain.Controls.Add(Me.lblSashihikiKimatsuGenzaiGaku2)
        Me.pnlMain.Controls.Add(Me.lblSashihikiKimatsuGenzaiGaku1)
        Me.pnlMain.Controls.Add(Me.lblTokiTorikuzushiTotal2)
        Me.pnlMain.Controls.Add(Me.lblTokiTorikuzushiTotal1)
        Me.pnlMain.Controls.Add(Me.lblShuzenIgaiTorikuzushiGaku2)
        Me.pnlMain.Controls.Add(Me.lblShuzenIgaiTorikuzushiGaku1)
        Me.pnlMain.Controls.Add(Me.lblShuzenTorikuzushiGaku2)
        Me.pnlMain.Controls.Add(Me.lblShuzenTorikuzushiGaku1)
        Me.pnlMain.Controls.Add(Me.lblGensan)
        Me.pnlMain.Controls.Add(Me.lblTokiTorikuzushiGaku)
        Me.pnlMain.Controls.Add(Me.lblKishuGenzaiGaku)
        Me.pnlMain.Controls.Add(Me.lblZeimuKeisanTokubetsuGaku)
        Me.pnlMain.Controls.Add(Me.lblYokukiKurikoshiGakuKeisan)
        Me.pnlMain.Controls.Add(Me.lblTokiEkikinSannyuGaku)
        Me.pnlMain.Controls.Add(Me.lblEkikinSannyuGaku)
        Me.pnlMain.Controls.Add(Me.lblYoTorikuzushiGaku)
        Me.pnlMain.Controls.Add(Me.lblLastTorikuzushiNendoGaku2)
        Me.pnlMain.Controls.Add(Me.lblLastTorikuzushiNendoGaku1)
        Me.pnlMain.Controls.Add(Me.lblHokenkinHotenGaku2)
        Me.pnlMain.Controls.Add(Me.lblHokenkinHotenGaku1)
        Me.pnlMain.Controls.Add(Me.lblTorikuzushiGaku2)
        Me.pnlMain.Controls.Add(Me.lblTorikuzushiGaku1)
        Me.pnlMain.Controls.Add(Me.lblShuzenLateKanryoNendo2)
        Me.pnlMain.Controls.Add(Me.lblShuzenLateKanryoNendo1)
        Me.pnlMain.Controls.Add(Me.lblSaigaiAfter1YearDate)
        Me.pnlMain.Controls.Add(Me.lblSaigaiDate)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.dgdSaigaiEkikinMeisai)
        Me.pnlMain.Location = New System.Drawing.Point(4, 33)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 471)
        Me.pnlMain.TabIndex = 0
        '
        'lblToukiSonkinSannyuGakuNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToukiSonkinSannyuGakuNo.Appearance = Appearance1
        Me.lblToukiSonkinSannyuGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiSonkinSannyuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToukiSonkinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblToukiSonkinSannyuGakuNo.Location = New System.Drawing.Point(243, 909)
        Me.lblToukiSonkinSannyuGakuNo.Name = "lblToukiSonkinSannyuGakuNo"
        Me.lblToukiSonkinSannyuGakuNo.Size = New System.Drawing.Size(20, 47)
        Me.lblToukiSonkinSannyuGakuNo.TabIndex = 130
        Me.lblToukiSonkinSannyuGakuNo.Text = "20"
        '
        'lblShuzenHiyouKingakuNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShuzenHiyouKingakuNo.Appearance = Appearance2
        Me.lblShuzenHiyouKingakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenHiyouKingakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenHiyouKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenHiyouKingakuNo.Location = New System.Drawing.Point(243, 849)
        Me.lblShuzenHiyouKingakuNo.Name = "lblShuzenHiyouKingakuNo"
        Me.lblShuzenHiyouKingakuNo.Size = New System.Drawing.Size(20, 47)
        Me.lblShuzenHiyouKingakuNo.TabIndex = 129
        Me.lblShuzenHiyouKingakuNo.Text = "19"
        '
        'lblShuzenDateNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShuzenDateNo.Appearance = Appearance3
        Me.lblShuzenDateNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenDateNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenDateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenDateNo.Location = New System.Drawing.Point(243, 789)
        Me.lblShuzenDateNo.Name = "lblShuzenDateNo"
        Me.lblShuzenDateNo.Size = New System.Drawing.Size(20, 47)
        Me.lblShuzenDateNo.TabIndex = 128
        Me.lblShuzenDateNo.Text = "18"
        '
        'lblShuzenKoujiNameNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShuzenKoujiNameNo.Appearance = Appearance4
        Me.lblShuzenKoujiNameNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenKoujiNameNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenKoujiNameNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenKoujiNameNo.Location = New System.Drawing.Point(243, 721)
        Me.lblShuzenKoujiNameNo.Name = "lblShuzenKoujiNameNo"
        Me.lblShuzenKoujiNameNo.Size = New System.Drawing.Size(20, 55)
        Me.lblShuzenKoujiNameNo.TabIndex = 127
        Me.lblShuzenKoujiNameNo.Text = "17"
        '
        'lblToukiSonkinSannyuGaku2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblToukiSonkinSannyuGaku2.Appearance = Appearance5
        Me.lblToukiSonkinSannyuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiSonkinSannyuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToukiSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblToukiSonkinSannyuGaku2.JustifyFull = true
        Me.lblToukiSonkinSannyuGaku2.Location = New System.Drawing.Point(8, 933)
        Me.lblToukiSonkinSannyuGaku2.Name = "lblToukiSonkinSannyuGaku2"
        Me.lblToukiSonkinSannyuGaku2.Size = New System.Drawing.Size(226, 18)
        Me.lblToukiSonkinSannyuGaku2.TabIndex = 125
        Me.lblToukiSonkinSannyuGaku2.Text = "損金の額に算入した金額"
        '
        'lblToukiSonkinSannyuGaku1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblToukiSonkinSannyuGaku1.Appearance = Appearance6
        Me.lblToukiSonkinSannyuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiSonkinSannyuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToukiSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblToukiSonkinSannyuGaku1.JustifyFull = true
        Me.lblToukiSonkinSannyuGaku1.Location = New System.Drawing.Point(8, 915)
        Me.lblToukiSonkinSannyuGaku1.Name = "lblToukiSonkinSannyuGaku1"
        Me.lblToukiSonkinSannyuGaku1.Size = New System.Drawing.Size(226, 18)
        Me.lblToukiSonkinSannyuGaku1.TabIndex = 126
        Me.lblToukiSonkinSannyuGaku1.Text = "同上のうち当期において"
        '
        'lblShuzenHiyouKingaku2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShuzenHiyouKingaku2.Appearance = Appearance7
        Me.lblShuzenHiyouKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenHiyouKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenHiyouKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenHiyouKingaku2.JustifyFull = true
        Me.lblShuzenHiyouKingaku2.Location = New System.Drawing.Point(8, 872)
        Me.lblShuzenHiyouKingaku2.Name = "lblShuzenHiyouKingaku2"
        Me.lblShuzenHiyouKingaku2.Size = New System.Drawing.Size(226, 18)
        Me.lblShuzenHiyouKingaku2.TabIndex = 123
        Me.lblShuzenHiyouKingaku2.Text = "係る修繕費用等の金額"
        '
        'lblShuzenHiyouKingaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShuzenHiyouKingaku1.Appearance = Appearance8
        Me.lblShuzenHiyouKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenHiyouKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenHiyouKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenHiyouKingaku1.JustifyFull = true
        Me.lblShuzenHiyouKingaku1.Location = New System.Drawing.Point(8, 854)
        Me.lblShuzenHiyouKingaku1.Name = "lblShuzenHiyouKingaku1"
        Me.lblShuzenHiyouKingaku1.Size = New System.Drawing.Size(226, 18)
        Me.lblShuzenHiyouKingaku1.TabIndex = 124
        Me.lblShuzenHiyouKingaku1.Text = "同上の修繕等の工事に"
        '
        'lblShuzenDate
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShuzenDate.Appearance = Appearance9
        Me.lblShuzenDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenDate.JustifyFull = true
        Me.lblShuzenDate.Location = New System.Drawing.Point(8, 803)
        Me.lblShuzenDate.Name = "lblShuzenDate"
        Me.lblShuzenDate.Size = New System.Drawing.Size(226, 18)
        Me.lblShuzenDate.TabIndex = 122
        Me.lblShuzenDate.Text = "同上の修繕等の工事期間"
        '
        'lblShuzenKoujiName
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShuzenKoujiName.Appearance = Appearance10
        Me.lblShuzenKoujiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenKoujiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenKoujiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblShuzenKoujiName.JustifyFull = true
        Me.lblShuzenKoujiName.Location = New System.Drawing.Point(8, 740)
        Me.lblShuzenKoujiName.Name = "lblShuzenKoujiName"
        Me.lblShuzenKoujiName.Size = New System.Drawing.Size(226, 18)
        Me.lblShuzenKoujiName.TabIndex = 121
        Me.lblShuzenKoujiName.Text = "修繕等の工事の名称等"
        '
        'lblHisaiShisanSaimoku2
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanSaimoku2.Appearance = Appearance11
        Me.lblHisaiShisanSaimoku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanSaimoku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanSaimoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblHisaiShisanSaimoku2.JustifyFull = true
        Me.lblHisaiShisanSaimoku2.Location = New System.Drawing.Point(35, 681)
        Me.lblHisaiShisanSaimoku2.Name = "lblHisaiShisanSaimoku2"
        Me.lblHisaiShisanSaimoku2.Size = New System.Drawing.Size(223, 18)
        Me.lblHisaiShisanSaimoku2.TabIndex = 119
        Me.lblHisaiShisanSaimoku2.Text = "種類及び細目"
        '
        'lblHisaiShisanSaimoku1
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanSaimoku1.Appearance = Appearance12
        Me.lblHisaiShisanSaimoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanSaimoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanSaimoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblHisaiShisanSaimoku1.JustifyFull = true
        Me.lblHisaiShisanSaimoku1.Location = New System.Drawing.Point(35, 663)
        Me.lblHisaiShisanSaimoku1.Name = "lblHisaiShisanSaimoku1"
        Me.lblHisaiShisanSaimoku1.Size = New System.Drawing.Size(223, 18)
        Me.lblHisaiShisanSaimoku1.TabIndex = 0
        Me.lblHisaiShisanSaimoku1.Text = "構造、設備の"
        '
        'lblHisaiShisanAddless
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanAddless.Appearance = Appearance13
        Me.lblHisaiShisanAddless.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanAddless.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanAddless.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblHisaiShisanAddless.JustifyFull = true
        Me.lblHisaiShisanAddless.Location = New System.Drawing.Point(35, 603)
        Me.lblHisaiShisanAddless.Name = "lblHisaiShisanAddless"
        Me.lblHisaiShisanAddless.Size = New System.Drawing.Size(223, 18)
        Me.lblHisaiShisanAddless.TabIndex = 118
        Me.lblHisaiShisanAddless.Text = "被災資産の所在地"
        '
        'lblHisaiShisanName2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanName2.Appearance = Appearance14
        Me.lblHisaiShisanName2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanName2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblHisaiShisanName2.JustifyFull = true
        Me.lblHisaiShisanName2.Location = New System.Drawing.Point(35, 546)
        Me.lblHisaiShisanName2.Name = "lblHisaiShisanName2"
        Me.lblHisaiShisanName2.Size = New System.Drawing.Size(223, 18)
        Me.lblHisaiShisanName2.TabIndex = 116
        Me.lblHisaiShisanName2.Text = "又は共通費用の費目"
        '
        'lblHisaiShisanName1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanName1.Appearance = Appearance15
        Me.lblHisaiShisanName1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanName1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblHisaiShisanName1.JustifyFull = true
        Me.lblHisaiShisanName1.Location = New System.Drawing.Point(35, 528)
        Me.lblHisaiShisanName1.Name = "lblHisaiShisanName1"
        Me.lblHisaiShisanName1.Size = New System.Drawing.Size(223, 18)
        Me.lblHisaiShisanName1.TabIndex = 117
        Me.lblHisaiShisanName1.Text = "名称及び種類"
        '
        'lblHisaiShisan
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHisaiShisan.Appearance = Appearance16
        Me.lblHisaiShisan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblHisaiShisan.Location = New System.Drawing.Point(7, 517)
        Me.lblHisaiShisan.Name = "lblHisaiShisan"
        Me.lblHisaiShisan.Size = New System.Drawing.Size(16, 191)
        Me.lblHisaiShisan.TabIndex = 115
        Me.lblHisaiShisan.Text = "被" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "災" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "資" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "産"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VertDashLine
        Me.JalnorexLine38.Location = New System.Drawing.Point(240, 714)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 248)
        Me.JalnorexLine38.TabIndex = 114
        Me.JalnorexLine38.TabStop = false
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorzDashLine
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 962)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(264, 1)
        Me.JalnorexLine37.TabIndex = 113
        Me.JalnorexLine37.TabStop = false
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VertDashLine
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
