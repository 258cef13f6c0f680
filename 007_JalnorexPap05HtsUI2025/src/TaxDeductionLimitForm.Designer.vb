Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB06x12
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコードエディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x12))
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.pnlMiddle = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lnMiddleRight = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lnMIddleX6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdMeisai2 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtMeisai2 = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.lblSpecialShikenKenkyuhiGakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialShikenKenkyuhiGakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSohoGaitoKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuShikenKenkyuhiNaiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuShikenKenkyuhiGaku2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSohoGaitoKbn2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnMiddleLeft = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lnBottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnMiddleY4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lnMiddleY3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lnMiddleX5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialShikenKenkyuhiGakuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlLeft = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblSpecialKenkyuGakuGendoGaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialKenkyuGakuGendoGaku9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGaku8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialKenkyuGakuGendoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialKenkyuGakuGendoGaku7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialKenkyuGakuGendoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojoRateSpecialShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSashihikiSpecialShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialKenkyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSpecialKenkyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKenkyuGakuGendoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlRight = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtTokiHojinzeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHojinZeiGakuSpecialKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokiHojinzeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiHojinzeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialHojinzeiChokaKoseiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpecialTokiKojoKanoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHojinZeiGakuSpecialKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinZeiGakuSpecialKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialHojinzeiChokaKoseiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialHojinzeiChokaKoseiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblpecialTokiKojoKanoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblpecialTokiKojoKanoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialTokiZeigakuKijunGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSpecialTokiZeigakuKijunGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialTokiZeigakuKijunGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialTokiZeigakuKijunGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialTokiZeigakuKijunGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinZeiGakuSpecialKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialHojinzeiChokaKoseiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSpecialTokiKojoKanoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialTokiZeigakuKijunGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiHojinzeigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlTokuteiZeigakuKojoKitei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblChuiBun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.pnlMain.SuspendLayout()
        Me.pnlMiddle.SuspendLayout()
        Me.dgdMeisai2.SuspendLayout()
        CType(Me.shtMeisai2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShikenKenkyuhiGakuTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft.SuspendLayout()
        CType(Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKenkyuGakuGendoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoRateSpecialShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiSpecialShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKenkyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeiGakuSpecialKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialHojinzeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialTokiKojoKanoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialTokiZeigakuKijunGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTokuteiZeigakuKojoKitei.SuspendLayout()
        CType(Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(742, 544)
        Me.btnAffirmation.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(644, 17)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表六(十二)　特別試験研究費の額に係る法人税額の特別控除に関する明細書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.pnlMiddle)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.pnlLeft)
        Me.pnlMain.Controls.Add(Me.pnlRight)
        Me.pnlMain.Controls.Add(Me.pnlTokuteiZeigakuKojoKitei)
        Me.pnlMain.Location = New System.Drawing.Point(4, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(854, 460)
        Me.pnlMain.TabIndex = 0
        '
        'pnlMiddle
        '
        Me.pnlMiddle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle.Controls.Add(Me.lnMiddleRight)
        Me.pnlMiddle.Controls.Add(Me.lnMIddleX6)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine38)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine37)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine36)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine35)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine33)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine32)
        Me.pnlMiddle.Controls.Add(Me.dgdMeisai2)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuTotal2)
        Me.pnlMiddle.Controls.Add(Me.txtSpecialShikenKenkyuhiGakuTotal2)
        Me.pnlMiddle.Controls.Add(Me.lblYen4)
        Me.pnlMiddle.Controls.Add(Me.lblSohoGaitoKbn2)
        Me.pnlMiddle.Controls.Add(Me.lblTokubetsuShikenKenkyuhiGaku2)
        Me.pnlMiddle.Controls.Add(Me.lblTokubetsuShikenKenkyuhiNaiyo2)
        Me.pnlMiddle.Controls.Add(Me.lblTokubetsuShikenKenkyuhiNaiyo2No)
        Me.pnlMiddle.Controls.Add(Me.lblTokubetsuShikenKenkyuhiGaku2No)
        Me.pnlMiddle.Controls.Add(Me.lblSohoGaitoKbn2No)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1)
        Me.pnlMiddle.Controls.Add(Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo)
        Me.pnlMiddle.Controls.Add(Me.lnMiddleLeft)
        Me.pnlMiddle.Controls.Add(Me.lnBottom)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2)
        Me.pnlMiddle.Controls.Add(Me.lnMiddleY4)
        Me.pnlMiddle.Controls.Add(Me.lnMiddleY3)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1)
        Me.pnlMiddle.Controls.Add(Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal)
        Me.pnlMiddle.Controls.Add(Me.lnMiddleX5)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine24)
        Me.pnlMiddle.Controls.Add(Me.lblSpecialShikenKenkyuhiGakuMeisai)
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 415)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(836, 410)
        Me.pnlMiddle.TabIndex = 3
        Me.pnlMiddle.TabStop = True
        '
        'lnMiddleRight
        '
        Me.lnMiddleRight.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.lnMiddleRight.LineWidth = 2
        Me.lnMiddleRight.Location = New System.Drawing.Point(834, 0)
        Me.lnMiddleRight.Name = "lnMiddleRight"
        Me.lnMiddleRight.Size = New System.Drawing.Size(2, 407)
        Me.lnMiddleRight.TabIndex = 2022
        Me.lnMiddleRight.TabStop = False
        '
        'lnMIddleX6
        '
        Me.lnMIddleX6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.lnMIddleX6.Location = New System.Drawing.Point(2, 266)
        Me.lnMIddleX6.Name = "lnMIddleX6"
        Me.lnMIddleX6.Size = New System.Drawing.Size(836, 1)
        Me.lnMIddleX6.TabIndex = 2970
        Me.lnMIddleX6.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine38.Location = New System.Drawing.Point(0, 362)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(835, 1)
        Me.JalnorexLine38.TabIndex = 2969
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 314)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(835, 1)
        Me.JalnorexLine37.TabIndex = 2968
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine36.Location = New System.Drawing.Point(698, 266)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine36.TabIndex = 2967
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine35.Location = New System.Drawing.Point(2, 86)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(836, 1)
        Me.JalnorexLine35.TabIndex = 2966
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine33.Location = New System.Drawing.Point(2, 63)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(836, 1)
        Me.JalnorexLine33.TabIndex = 2965
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine32.Location = New System.Drawing.Point(286, 25)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine32.TabIndex = 2964
        Me.JalnorexLine32.TabStop = False
        '
        'dgdMeisai2
        '
        Me.dgdMeisai2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdMeisai2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdMeisai2.Controls.Add(Me.shtMeisai2)
        Me.dgdMeisai2.KeepHighlighted = False
        Me.dgdMeisai2.Location = New System.Drawing.Point(2, 87)
        Me.dgdMeisai2.Name = "dgdMeisai2"
        Me.dgdMeisai2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdMeisai2.ShowTabs = False
        Me.dgdMeisai2.Size = New System.Drawing.Size(834, 180)
        Me.dgdMeisai2.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdMeisai2.TabIndex = 2962
        '
        'shtMeisai2
        '
        Me.shtMeisai2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtMeisai2.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtMeisai2.Data = CType(resources.GetObject("shtMeisai2.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtMeisai2.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.None
        Me.shtMeisai2.HoldBackColor = System.Drawing.Color.Empty
        Me.shtMeisai2.HoldForeColor = System.Drawing.Color.Empty
        Me.shtMeisai2.Location = New System.Drawing.Point(0, 0)
        Me.shtMeisai2.Name = "shtMeisai2"
        Me.shtMeisai2.Size = New System.Drawing.Size(834, 180)
        Me.shtMeisai2.TabIndex = 0
        Me.shtMeisai2.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblSpecialShikenKenkyuhiGakuTotal2
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuTotal2.Appearance = Appearance22
        Me.lblSpecialShikenKenkyuhiGakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuTotal2.Location = New System.Drawing.Point(27, 270)
        Me.lblSpecialShikenKenkyuhiGakuTotal2.Name = "lblSpecialShikenKenkyuhiGakuTotal2"
        Me.lblSpecialShikenKenkyuhiGakuTotal2.Size = New System.Drawing.Size(669, 42)
        Me.lblSpecialShikenKenkyuhiGakuTotal2.TabIndex = 2961
        Me.lblSpecialShikenKenkyuhiGakuTotal2.Text = "計"
        '
        'txtSpecialShikenKenkyuhiGakuTotal2
        '
        Me.txtSpecialShikenKenkyuhiGakuTotal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenKenkyuhiGakuTotal2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShikenKenkyuhiGakuTotal2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialShikenKenkyuhiGakuTotal2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenKenkyuhiGakuTotal2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialShikenKenkyuhiGakuTotal2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialShikenKenkyuhiGakuTotal2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Location = New System.Drawing.Point(704, 281)
        Me.txtSpecialShikenKenkyuhiGakuTotal2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShikenKenkyuhiGakuTotal2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Name = "txtSpecialShikenKenkyuhiGakuTotal2"
        Me.txtSpecialShikenKenkyuhiGakuTotal2.ReadOnly = True
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenKenkyuhiGakuTotal2.TabIndex = 2960
        Me.txtSpecialShikenKenkyuhiGakuTotal2.TabStop = False
        Me.txtSpecialShikenKenkyuhiGakuTotal2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialShikenKenkyuhiGakuTotal2.Value = Nothing
        '
        'lblYen4
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance23
        Me.lblYen4.AutoSize = True
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblYen4.Location = New System.Drawing.Point(811, 72)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(17, 14)
        Me.lblYen4.TabIndex = 2957
        Me.lblYen4.Text = "円"
        '
        'lblSohoGaitoKbn2
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblSohoGaitoKbn2.Appearance = Appearance20
        Me.lblSohoGaitoKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSohoGaitoKbn2.JustifyFull = True
        Me.lblSohoGaitoKbn2.Location = New System.Drawing.Point(2, 26)
        Me.lblSohoGaitoKbn2.Name = "lblSohoGaitoKbn2"
        Me.lblSohoGaitoKbn2.Size = New System.Drawing.Size(282, 34)
        Me.lblSohoGaitoKbn2.TabIndex = 2954
        Me.lblSohoGaitoKbn2.Text = "措法第42条の４第７項各号の該当号"
        '
        'lblTokubetsuShikenKenkyuhiGaku2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShikenKenkyuhiGaku2.Appearance = Appearance13
        Me.lblTokubetsuShikenKenkyuhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShikenKenkyuhiGaku2.JustifyFull = True
        Me.lblTokubetsuShikenKenkyuhiGaku2.JustifyPaddingLeft = 5
        Me.lblTokubetsuShikenKenkyuhiGaku2.JustifyPaddingRight = 5
        Me.lblTokubetsuShikenKenkyuhiGaku2.Location = New System.Drawing.Point(699, 26)
        Me.lblTokubetsuShikenKenkyuhiGaku2.Name = "lblTokubetsuShikenKenkyuhiGaku2"
        Me.lblTokubetsuShikenKenkyuhiGaku2.Size = New System.Drawing.Size(135, 34)
        Me.lblTokubetsuShikenKenkyuhiGaku2.TabIndex = 2955
        Me.lblTokubetsuShikenKenkyuhiGaku2.Text = "特別試験研究費の額"
        '
        'lblTokubetsuShikenKenkyuhiNaiyo2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.Appearance = Appearance11
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.JustifyFull = True
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.JustifyPaddingLeft = 30
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.JustifyPaddingRight = 30
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.Location = New System.Drawing.Point(287, 26)
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.Name = "lblTokubetsuShikenKenkyuhiNaiyo2"
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.Size = New System.Drawing.Size(409, 34)
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.TabIndex = 2956
        Me.lblTokubetsuShikenKenkyuhiNaiyo2.Text = "特別試験研究の内容"
        '
        'lblTokubetsuShikenKenkyuhiNaiyo2No
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.Appearance = Appearance15
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.Location = New System.Drawing.Point(287, 66)
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.Name = "lblTokubetsuShikenKenkyuhiNaiyo2No"
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.Size = New System.Drawing.Size(409, 20)
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.TabIndex = 2951
        Me.lblTokubetsuShikenKenkyuhiNaiyo2No.Text = "13"
        '
        'lblTokubetsuShikenKenkyuhiGaku2No
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShikenKenkyuhiGaku2No.Appearance = Appearance16
        Me.lblTokubetsuShikenKenkyuhiGaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShikenKenkyuhiGaku2No.Location = New System.Drawing.Point(699, 66)
        Me.lblTokubetsuShikenKenkyuhiGaku2No.Name = "lblTokubetsuShikenKenkyuhiGaku2No"
        Me.lblTokubetsuShikenKenkyuhiGaku2No.Size = New System.Drawing.Size(135, 20)
        Me.lblTokubetsuShikenKenkyuhiGaku2No.TabIndex = 2952
        Me.lblTokubetsuShikenKenkyuhiGaku2No.Text = "14"
        '
        'lblSohoGaitoKbn2No
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSohoGaitoKbn2No.Appearance = Appearance17
        Me.lblSohoGaitoKbn2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSohoGaitoKbn2No.Location = New System.Drawing.Point(3, 66)
        Me.lblSohoGaitoKbn2No.Name = "lblSohoGaitoKbn2No"
        Me.lblSohoGaitoKbn2No.Size = New System.Drawing.Size(282, 20)
        Me.lblSohoGaitoKbn2No.TabIndex = 2953
        Me.lblSohoGaitoKbn2No.Text = "12"
        '
        'lblSpecialShikenKenkyuhiGakuDai2GoTotal2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.Appearance = Appearance18
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.Location = New System.Drawing.Point(136, 365)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.Name = "lblSpecialShikenKenkyuhiGakuDai2GoTotal2"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.Size = New System.Drawing.Size(41, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.TabIndex = 2950
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal2.Text = "(12)"
        '
        'lblSpecialShikenKenkyuhiGakuDai2GoTotal3
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.Appearance = Appearance24
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.JustifyFull = True
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.Location = New System.Drawing.Point(176, 365)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.Name = "lblSpecialShikenKenkyuhiGakuDai2GoTotal3"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.Size = New System.Drawing.Size(496, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.TabIndex = 2948
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal3.Text = "が第２号である試験研究に係る特別試験研究費の額"
        '
        'lblSpecialShikenKenkyuhiGakuDai2GoTotal1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.Appearance = Appearance2
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.JustifyFull = True
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.Location = New System.Drawing.Point(4, 365)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.Name = "lblSpecialShikenKenkyuhiGakuDai2GoTotal1"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.Size = New System.Drawing.Size(133, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.TabIndex = 2949
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotal1.Text = "(14の計)のうち"
        '
        'txtSpecialShikenKenkyuhiGakuDai2GoTotal
        '
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Location = New System.Drawing.Point(704, 374)
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Name = "txtSpecialShikenKenkyuhiGakuDai2GoTotal"
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.ReadOnly = True
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.TabIndex = 2946
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.TabStop = False
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal.Value = Nothing
        '
        'lblSpecialShikenKenkyuhiGakuDai2GoTotalNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.Appearance = Appearance1
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.Location = New System.Drawing.Point(674, 363)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.Name = "lblSpecialShikenKenkyuhiGakuDai2GoTotalNo"
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.Size = New System.Drawing.Size(22, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.TabIndex = 2947
        Me.lblSpecialShikenKenkyuhiGakuDai2GoTotalNo.Text = "16"
        '
        'lnMiddleLeft
        '
        Me.lnMiddleLeft.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.lnMiddleLeft.LineWidth = 2
        Me.lnMiddleLeft.Location = New System.Drawing.Point(0, 0)
        Me.lnMiddleLeft.Name = "lnMiddleLeft"
        Me.lnMiddleLeft.Size = New System.Drawing.Size(2, 407)
        Me.lnMiddleLeft.TabIndex = 517
        Me.lnMiddleLeft.TabStop = False
        '
        'lnBottom
        '
        Me.lnBottom.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.lnBottom.LineWidth = 2
        Me.lnBottom.Location = New System.Drawing.Point(0, 407)
        Me.lnBottom.Name = "lnBottom"
        Me.lnBottom.Size = New System.Drawing.Size(836, 2)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
