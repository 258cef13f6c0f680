Partial Class frmHtsB06x10
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lnBottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlLeft = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblYen5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtZeigakuKojoRateOver10Per = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linJalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZeigakuKojoRateOver10Per5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver10Per4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver10Per3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver10Per6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver10Per2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver10PerNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver10Per1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHeikinUriageKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZeigakuKojoRateResult2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShikenKenkyuhiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZeigakuKojoRateResult4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZeigakuKojoRateResult = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZeigakuKojoRateResultNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateResult3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateResult1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZeigakuKojoRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZogenShikenKenkyuhiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZogenShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHikakuShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZeigakuKojoRate10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRate9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKijunWariai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linJalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHeikinUriageKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHeikinUriageKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShikenKenkyuhiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShikenKenkyuhiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShikenKenkyuhiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linJalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZogenShikenKenkyuhiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHikakuShikenKenkyuhi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHikakuShikenKenkyuhi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoWariai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoTaishoShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhiWariai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKojoTaishoShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHeikinUriageKingakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokubetsuKenkyuhiIgai = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKojoTaishoShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokubetsuKenkyuhiIgai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZeigakuKojoRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShikenKenkyuhiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHikakuShikenKenkyuhiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokubetsuKenkyuhiIgaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShikenKenkyuhiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZogenShikenKenkyuhiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlRight = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblSogakuKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKenkyuhiTokiZeigakuKijungaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKaishiJigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKaishiJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChushoKigyoKojoGendoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChushoKigyoKojoGendoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKenkyuhiTokiZeigakuKijungaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSogakuTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSogakuChokaKoseigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblChushoKigyoKojoGendoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSogakuKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKenkyuhiTokiZeigakuKijungaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokureiKasanRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSogakuTokiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSogakuTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSogakuChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSogakuChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSogakuKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSogakuKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKenkyuhiTokiZeigakuKijungaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver5Per = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver5Per1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokureiKasanRate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiHojinzeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblTokiHojinzeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiHojinzeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSpecialShikenKenkyuhiZeigakuKojo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSogakuTokiKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChushoKigyoKojoGendoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSogakuChokaKoseigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSogakuKojoKanogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokureiKasanRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigakuKojoRateOver5PerNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKenkyuhiTokiZeigakuKijungakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiHojinzeigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.chkSetsuritsuJigyonendoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.pnlMain.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        CType(Me.txtZeigakuKojoRateOver10Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeikinUriageKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKojoRateResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKojoRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikakuShikenKenkyuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuKenkyuhiIgai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShikenKenkyuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.txtChushoKigyoKojoGendoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSogakuTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSogakuChokaKoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSogakuKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKenkyuhiTokiZeigakuKijungaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokureiKasanRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.chkSetsuritsuJigyonendoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(742, 544)
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(644, 17)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表六(十)　中小企業者等の試験研究費の額に係る法人税額の特別控除に関する明細書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.lnBottom)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.pnlLeft)
        Me.pnlMain.Controls.Add(Me.pnlRight)
        Me.pnlMain.Location = New System.Drawing.Point(4, 54)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(854, 460)
        Me.pnlMain.TabIndex = 0
        '
        'lnBottom
        '
        Me.lnBottom.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.lnBottom.LineWidth = 2
        Me.lnBottom.Location = New System.Drawing.Point(0, 933)
        Me.lnBottom.Name = "lnBottom"
        Me.lnBottom.Size = New System.Drawing.Size(836, 2)
        Me.lnBottom.TabIndex = 2134
        Me.lnBottom.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(835, 2)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'pnlLeft
        '
        Me.pnlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlLeft.Controls.Add(Me.lblYen5)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine21)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft.Controls.Add(Me.txtZeigakuKojoRateOver10Per)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine17)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per5)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per4)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per3)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per6)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10PerNo)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft.Controls.Add(Me.txtHeikinUriageKingaku)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateResult2)
        Me.pnlLeft.Controls.Add(Me.txtShikenKenkyuhiRate)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateResult4)
        Me.pnlLeft.Controls.Add(Me.txtZeigakuKojoRateResult)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateResultNo)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateResult3)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateResult1)
        Me.pnlLeft.Controls.Add(Me.txtZeigakuKojoRate)
        Me.pnlLeft.Controls.Add(Me.txtZogenShikenKenkyuhiRate)
        Me.pnlLeft.Controls.Add(Me.txtZogenShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.txtHikakuShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate10)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate9)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKijunWariai)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine21)
        Me.pnlLeft.Controls.Add(Me.lblHeikinUriageKingaku1)
        Me.pnlLeft.Controls.Add(Me.lblHeikinUriageKingaku2)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRate2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate1)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRate1)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRate3)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine5)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRate2)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRate1)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhi1)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhi2)
        Me.pnlLeft.Controls.Add(Me.lblHikakuShikenKenkyuhi1)
        Me.pnlLeft.Controls.Add(Me.lblHikakuShikenKenkyuhi2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoWariai)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine48)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiWariai)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine2)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine46)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.txtKojoTaishoShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.lblHeikinUriageKingakuNo)
        Me.pnlLeft.Controls.Add(Me.txtTokubetsuKenkyuhiIgai)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuKenkyuhiIgai)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine3)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine32)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.lblYen1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateNo)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRateNo)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateNo)
        Me.pnlLeft.Controls.Add(Me.lblHikakuShikenKenkyuhiNo)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuKenkyuhiIgaiNo)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine47)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine49)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine50)
        Me.pnlLeft.Controls.Add(Me.txtShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiNo)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiNo)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRate3)
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(418, 934)
        Me.pnlLeft.TabIndex = 0
        '
        'lblYen5
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = appearance1
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(400, 475)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(12, 12)
        Me.lblYen5.TabIndex = 2166
        Me.lblYen5.Text = "円"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(22, 551)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine21.TabIndex = 2145
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 633)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine19.TabIndex = 2144
        Me.JalnorexLine19.TabStop = False
        '
        'txtZeigakuKojoRateOver10Per
        '
        Me.txtZeigakuKojoRateOver10Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRateOver10Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRateOver10Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnBackspace
        Me.txtZeigakuKojoRateOver10Per.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigakuKojoRateOver10Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRateOver10Per.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigakuKojoRateOver10Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRateOver10Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRateOver10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKojoRateOver10Per.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRateOver10Per.Location = New System.Drawing.Point(318, 781)
        Me.txtZeigakuKojoRateOver10Per.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZeigakuKojoRateOver10Per.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZeigakuKojoRateOver10Per.Name = "txtZeigakuKojoRateOver10Per"
        Me.txtZeigakuKojoRateOver10Per.ReadOnly = True
        Me.txtZeigakuKojoRateOver10Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtZeigakuKojoRateOver10Per.Size = New System.Drawing.Size(60, 20)
        Me.txtZeigakuKojoRateOver10Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRateOver10Per.TabIndex = 10
        Me.txtZeigakuKojoRateOver10Per.TabStop = False
        Me.txtZeigakuKojoRateOver10Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZeigakuKojoRateOver10Per.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(22, 742)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine18.TabIndex = 2142
        Me.JalnorexLine18.TabStop = False
        '
        'linJalnorexLine17
        '
        Me.linJalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.linJalnorexLine17.Location = New System.Drawing.Point(127, 791)
        Me.linJalnorexLine17.Name = "linJalnorexLine17"
        Me.linJalnorexLine17.Size = New System.Drawing.Size(24, 1)
        Me.linJalnorexLine17.TabIndex = 2141
        Me.linJalnorexLine17.TabStop = False
        '
        'lblZeigakuKojoRateOver10Per5
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblZeigakuKojoRateOver10Per5.Appearance = appearance2
        Me.lblZeigakuKojoRateOver10Per5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per5.Location = New System.Drawing.Point(150, 780)
        Me.lblZeigakuKojoRateOver10Per5.Name = "lblZeigakuKojoRateOver10Per5"
        Me.lblZeigakuKojoRateOver10Per5.Size = New System.Drawing.Size(56, 20)
        Me.lblZeigakuKojoRateOver10Per5.TabIndex = 2140
        Me.lblZeigakuKojoRateOver10Per5.Text = ")×0.5"
        '
        'lblZeigakuKojoRateOver10Per4
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblZeigakuKojoRateOver10Per4.Appearance = appearance3
        Me.lblZeigakuKojoRateOver10Per4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per4.Location = New System.Drawing.Point(125, 790)
        Me.lblZeigakuKojoRateOver10Per4.Name = "lblZeigakuKojoRateOver10Per4"
        Me.lblZeigakuKojoRateOver10Per4.Size = New System.Drawing.Size(27, 20)
        Me.lblZeigakuKojoRateOver10Per4.TabIndex = 2139
        Me.lblZeigakuKojoRateOver10Per4.Text = "100"
        '
        'lblZeigakuKojoRateOver10Per3
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Bottom"
        Me.lblZeigakuKojoRateOver10Per3.Appearance = appearance4
        Me.lblZeigakuKojoRateOver10Per3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per3.Location = New System.Drawing.Point(125, 769)
        Me.lblZeigakuKojoRateOver10Per3.Name = "lblZeigakuKojoRateOver10Per3"
        Me.lblZeigakuKojoRateOver10Per3.Size = New System.Drawing.Size(27, 20)
        Me.lblZeigakuKojoRateOver10Per3.TabIndex = 2138
        Me.lblZeigakuKojoRateOver10Per3.Text = "10"
        '
        'lblZeigakuKojoRateOver10Per6
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateOver10Per6.Appearance = appearance5
        Me.lblZeigakuKojoRateOver10Per6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateOver10Per6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per6.Location = New System.Drawing.Point(24, 812)
        Me.lblZeigakuKojoRateOver10Per6.Name = "lblZeigakuKojoRateOver10Per6"
        Me.lblZeigakuKojoRateOver10Per6.Size = New System.Drawing.Size(226, 20)
        Me.lblZeigakuKojoRateOver10Per6.TabIndex = 2137
        Me.lblZeigakuKojoRateOver10Per6.Text = "(0.1を超える場合は0.1)"
        '
        'lblZeigakuKojoRateOver10Per2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Bottom"
        Me.lblZeigakuKojoRateOver10Per2.Appearance = appearance6
        Me.lblZeigakuKojoRateOver10Per2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per2.Location = New System.Drawing.Point(68, 779)
        Me.lblZeigakuKojoRateOver10Per2.Name = "lblZeigakuKojoRateOver10Per2"
        Me.lblZeigakuKojoRateOver10Per2.Size = New System.Drawing.Size(50, 20)
        Me.lblZeigakuKojoRateOver10Per2.TabIndex = 2136
        Me.lblZeigakuKojoRateOver10Per2.Text = "((9)－"
        '
        'lblZeigakuKojoRateOver10PerNo
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateOver10PerNo.Appearance = appearance7
        Me.lblZeigakuKojoRateOver10PerNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateOver10PerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10PerNo.Location = New System.Drawing.Point(253, 747)
        Me.lblZeigakuKojoRateOver10PerNo.Name = "lblZeigakuKojoRateOver10PerNo"
        Me.lblZeigakuKojoRateOver10PerNo.Size = New System.Drawing.Size(21, 86)
        Me.lblZeigakuKojoRateOver10PerNo.TabIndex = 2135
        Me.lblZeigakuKojoRateOver10PerNo.Text = "11"
        '
        'lblZeigakuKojoRateOver10Per1
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateOver10Per1.Appearance = appearance8
        Me.lblZeigakuKojoRateOver10Per1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per1.JustifyFull = True
        Me.lblZeigakuKojoRateOver10Per1.Location = New System.Drawing.Point(24, 744)
        Me.lblZeigakuKojoRateOver10Per1.Name = "lblZeigakuKojoRateOver10Per1"
        Me.lblZeigakuKojoRateOver10Per1.Size = New System.Drawing.Size(226, 25)
        Me.lblZeigakuKojoRateOver10Per1.TabIndex = 2134
        Me.lblZeigakuKojoRateOver10Per1.Text = "(9)＞10%の場合の控除割増率"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(22, 834)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine11.TabIndex = 2133
        Me.JalnorexLine11.TabStop = False
        '
        'txtHeikinUriageKingaku
        '
        Me.txtHeikinUriageKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeikinUriageKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeikinUriageKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnBackspace
        Me.txtHeikinUriageKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeikinUriageKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeikinUriageKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeikinUriageKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeikinUriageKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeikinUriageKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeikinUriageKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeikinUriageKingaku.Location = New System.Drawing.Point(282, 498)
        Me.txtHeikinUriageKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeikinUriageKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeikinUriageKingaku.Name = "txtHeikinUriageKingaku"
        Me.txtHeikinUriageKingaku.ReadOnly = True
        Me.txtHeikinUriageKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHeikinUriageKingaku.Size = New System.Drawing.Size(130, 20)
        Me.txtHeikinUriageKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeikinUriageKingaku.TabIndex = 7
        Me.txtHeikinUriageKingaku.TabStop = False
        Me.txtHeikinUriageKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHeikinUriageKingaku.Value = Nothing
        '
        'lblZeigakuKojoRateResult2
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateResult2.Appearance = appearance9
        Me.lblZeigakuKojoRateResult2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateResult2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateResult2.Location = New System.Drawing.Point(24, 864)
        Me.lblZeigakuKojoRateResult2.Name = "lblZeigakuKojoRateResult2"
        Me.lblZeigakuKojoRateResult2.Size = New System.Drawing.Size(226, 20)
        Me.lblZeigakuKojoRateResult2.TabIndex = 2132
        Me.lblZeigakuKojoRateResult2.Text = "(10)＋(10)×(11)"
        '
        'txtShikenKenkyuhiRate
        '
        Me.txtShikenKenkyuhiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikenKenkyuhiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenKenkyuhiRate.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnBackspace
        Me.txtShikenKenkyuhiRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShikenKenkyuhiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikenKenkyuhiRate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShikenKenkyuhiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtShikenKenkyuhiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShikenKenkyuhiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenKenkyuhiRate.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtShikenKenkyuhiRate.Location = New System.Drawing.Point(318, 584)
        Me.txtShikenKenkyuhiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtShikenKenkyuhiRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenKenkyuhiRate.Name = "txtShikenKenkyuhiRate"
        Me.txtShikenKenkyuhiRate.ReadOnly = True
        Me.txtShikenKenkyuhiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.AllSelect, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtShikenKenkyuhiRate.Size = New System.Drawing.Size(60, 20)
        Me.txtShikenKenkyuhiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShikenKenkyuhiRate.TabIndex = 8
        Me.txtShikenKenkyuhiRate.TabStop = False
        Me.txtShikenKenkyuhiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShikenKenkyuhiRate.Value = Nothing
        '
        'lblZeigakuKojoRateResult4
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateResult4.Appearance = appearance10
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
