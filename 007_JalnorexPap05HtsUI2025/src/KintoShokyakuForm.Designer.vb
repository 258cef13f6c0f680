Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ToolTipData4 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB16x06_2))
        Dim ToolTipData9 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.pnlKurikoshiShokyaku = New Framework.UI.JalnorexPanel()
        Me.KintoYokukiKurikoshiFusokuGakuZenki2 = New Framework.UI.JalnorexLabel()
        Me.KintoYokukiKurikoshiFusokuGakuZenki1 = New Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiFusokuGakuToki = New Framework.UI.JalnorexLabel()
        Me.lblGappeiShokyakuFusokuGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblGappeiShokyakuFusokuGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblSashihikiYokukiKurikoshiGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiFusokuGaku = New Framework.UI.JalnorexLabel()
        Me.lblTokiKirisuteFusokuGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblTokiKirisuteFusokuGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblSashihikiYokukiKurikoshiGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblGappeiShokyakuFusokuGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiUchiwake3 = New Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiUchiwake2 = New Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiUchiwake1 = New Framework.UI.JalnorexLabel()
        Me.lblTokiShokyakuFusoku = New Framework.UI.JalnorexLabel()
        Me.lblNo22 = New Framework.UI.JalnorexLabel()
        Me.lblNo21 = New Framework.UI.JalnorexLabel()
        Me.lblNo20 = New Framework.UI.JalnorexLabel()
        Me.lblNo19 = New Framework.UI.JalnorexLabel()
        Me.lblNo18 = New Framework.UI.JalnorexLabel()
        Me.lblNo17 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine73 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine72 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine71 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine70 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine69 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine68 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine67 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine65 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Framework.UI.JalnorexLine()
        Me.lblTekiyoJoKo = New Framework.UI.JalnorexLabel()
        Me.lblSpecialShokyakuLimitGaku = New Framework.UI.JalnorexLabel()
        Me.lblTokiShokyakuLimitGakuTotal2 = New Framework.UI.JalnorexLabel()
        Me.lblZenkiKurikoshiFusokuGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblTokiShokyakuLimitGakuTotal1 = New Framework.UI.JalnorexLabel()
        Me.lblZenkiKurikoshiFusokuGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblNo10 = New Framework.UI.JalnorexLabel()
        Me.lblNo9 = New Framework.UI.JalnorexLabel()
        Me.lblNo8 = New Framework.UI.JalnorexLabel()
        Me.lblNo7 = New Framework.UI.JalnorexLabel()
        Me.lblTokiShokyakuLimit = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine59 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine()
        Me.lblSubTitle2 = New Framework.UI.JalnorexLabel()
        Me.lblNo27 = New Framework.UI.JalnorexLabel()
        Me.lblNo26 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel25 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel24 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel23 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine18 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine17 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine16 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine15 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine14 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine135 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine134 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine133 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine132 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine131 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel16 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine42 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel15 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel14 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine13 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel13 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine123 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine122 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine121 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel12 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine12 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel11 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine11 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel6 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine102 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine101 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine9 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine8 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine7 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel5 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine6 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel4 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine5 = New Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel2 = New Framework.UI.JalnorexLabel()
        Me.lblKintoLine4 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine()
        Me.ItemNumberLabel1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine()
        Me.lblKintoLine1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.dgdKintoShokyakuGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKintoShokyakuGokei = New Framework.UI.JalnorexSheetEx()
        Me.dgdKintoShokyaku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKintoShokyaku = New Framework.UI.JalnorexSheetEx()
        Me.lblSubTitle1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.pnlKurikoshiShokyaku.SuspendLayout()
        Me.dgdKintoShokyakuGokei.SuspendLayout()
        CType(Me.shtKintoShokyakuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKintoShokyaku.SuspendLayout()
        CType(Me.shtKintoShokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(400, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "別表十六(六)　繰延資産の償却額の計算に関する明細書"
        '
        'pnlKurikoshiShokyaku
        '
        Me.pnlKurikoshiShokyaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKurikoshiShokyaku.AutoScroll = True
        Me.pnlKurikoshiShokyaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.KintoYokukiKurikoshiFusokuGakuZenki2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.KintoYokukiKurikoshiFusokuGakuZenki1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblYokukiKurikoshiFusokuGakuToki)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblGappeiShokyakuFusokuGaku2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblGappeiShokyakuFusokuGaku3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSashihikiYokukiKurikoshiGaku2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblYokukiKurikoshiFusokuGaku)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTokiKirisuteFusokuGaku1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTokiKirisuteFusokuGaku2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSashihikiYokukiKurikoshiGaku1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblGappeiShokyakuFusokuGaku1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblYokukiKurikoshiUchiwake3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblYokukiKurikoshiUchiwake2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblYokukiKurikoshiUchiwake1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTokiShokyakuFusoku)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo22)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo21)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo20)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo19)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo18)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo17)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine71)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine70)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine67)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine66)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine65)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine64)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine63)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine62)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine61)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine60)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTekiyoJoKo)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSpecialShokyakuLimitGaku)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTokiShokyakuLimitGakuTotal2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblZenkiKurikoshiFusokuGaku2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTokiShokyakuLimitGakuTotal1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblZenkiKurikoshiFusokuGaku1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo10)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo9)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo8)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo7)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblTokiShokyakuLimit)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine59)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine57)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine55)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine54)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine53)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine52)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine51)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine50)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSubTitle2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo27)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblNo26)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel25)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel24)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel23)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine18)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine17)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine16)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine15)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine14)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine48)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine47)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine46)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine45)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine44)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine26)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine43)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine25)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine135)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine134)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine133)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine132)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine131)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel16)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine42)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel15)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine41)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel14)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine40)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine13)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine39)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine38)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine37)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine36)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel13)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine35)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine123)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine122)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine121)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel12)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine34)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine12)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel11)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine11)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel6)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine102)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine101)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine9)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine8)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine7)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel5)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine19)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine6)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel4)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine15)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine5)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine4)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine12)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.ItemNumberLabel1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblKintoLine1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine2)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.dgdKintoShokyakuGokei)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.dgdKintoShokyaku)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.lblSubTitle1)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine3)
        Me.pnlKurikoshiShokyaku.Controls.Add(Me.JalnorexLine1)
        Me.pnlKurikoshiShokyaku.Location = New System.Drawing.Point(8, 33)
        Me.pnlKurikoshiShokyaku.Name = "pnlKurikoshiShokyaku"
        Me.pnlKurikoshiShokyaku.Size = New System.Drawing.Size(827, 472)
        Me.pnlKurikoshiShokyaku.TabIndex = 0
        '
        'KintoYokukiKurikoshiFusokuGakuZenki2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.Appearance = Appearance1
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.BackColorInternal = System.Drawing.Color.Transparent
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.JustifyFull = True
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.Location = New System.Drawing.Point(184, 1081)
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.Name = "KintoYokukiKurikoshiFusokuGakuZenki2"
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.Size = New System.Drawing.Size(52, 16)
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.TabIndex = 2533
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.Text = "．　．"
        Me.KintoYokukiKurikoshiFusokuGakuZenki2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'KintoYokukiKurikoshiFusokuGakuZenki1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.Appearance = Appearance2
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.BackColorInternal = System.Drawing.Color.Transparent
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.JustifyFull = True
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.Location = New System.Drawing.Point(184, 1063)
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.Name = "KintoYokukiKurikoshiFusokuGakuZenki1"
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.Size = New System.Drawing.Size(52, 16)
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.TabIndex = 2532
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.Text = "．　．"
        Me.KintoYokukiKurikoshiFusokuGakuZenki1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiFusokuGakuToki
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiFusokuGakuToki.Appearance = Appearance3
        Me.lblYokukiKurikoshiFusokuGakuToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshiFusokuGakuToki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiFusokuGakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiFusokuGakuToki.JustifyFull = True
        Me.lblYokukiKurikoshiFusokuGakuToki.Location = New System.Drawing.Point(121, 1111)
        Me.lblYokukiKurikoshiFusokuGakuToki.Name = "lblYokukiKurikoshiFusokuGakuToki"
        Me.lblYokukiKurikoshiFusokuGakuToki.Size = New System.Drawing.Size(139, 19)
        Me.lblYokukiKurikoshiFusokuGakuToki.TabIndex = 2530
        Me.lblYokukiKurikoshiFusokuGakuToki.Text = "当期分不足額"
        Me.lblYokukiKurikoshiFusokuGakuToki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblGappeiShokyakuFusokuGaku2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblGappeiShokyakuFusokuGaku2.Appearance = Appearance4
        Me.lblGappeiShokyakuFusokuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGappeiShokyakuFusokuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGappeiShokyakuFusokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGappeiShokyakuFusokuGaku2.Location = New System.Drawing.Point(37, 1158)
        Me.lblGappeiShokyakuFusokuGaku2.Name = "lblGappeiShokyakuFusokuGaku2"
        Me.lblGappeiShokyakuFusokuGaku2.Size = New System.Drawing.Size(195, 16)
        Me.lblGappeiShokyakuFusokuGaku2.TabIndex = 2529
        Me.lblGappeiShokyakuFusokuGaku2.Text = "べき合併等特別償却不足額"
        Me.lblGappeiShokyakuFusokuGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblGappeiShokyakuFusokuGaku3
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblGappeiShokyakuFusokuGaku3.Appearance = Appearance5
        Me.lblGappeiShokyakuFusokuGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGappeiShokyakuFusokuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGappeiShokyakuFusokuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGappeiShokyakuFusokuGaku3.Location = New System.Drawing.Point(37, 1173)
        Me.lblGappeiShokyakuFusokuGaku3.Name = "lblGappeiShokyakuFusokuGaku3"
        Me.lblGappeiShokyakuFusokuGaku3.Size = New System.Drawing.Size(203, 16)
        Me.lblGappeiShokyakuFusokuGaku3.TabIndex = 2528
        Me.lblGappeiShokyakuFusokuGaku3.Text = "((12)と(8)のうち少ない金額)"
        Me.lblGappeiShokyakuFusokuGaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiYokukiKurikoshiGaku2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSashihikiYokukiKurikoshiGaku2.Appearance = Appearance6
        Me.lblSashihikiYokukiKurikoshiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiYokukiKurikoshiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiYokukiKurikoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiYokukiKurikoshiGaku2.Location = New System.Drawing.Point(103, 1041)
        Me.lblSashihikiYokukiKurikoshiGaku2.Name = "lblSashihikiYokukiKurikoshiGaku2"
        Me.lblSashihikiYokukiKurikoshiGaku2.Size = New System.Drawing.Size(74, 16)
        Me.lblSashihikiYokukiKurikoshiGaku2.TabIndex = 2527
        Me.lblSashihikiYokukiKurikoshiGaku2.Text = "(17)-(18)"
        Me.lblSashihikiYokukiKurikoshiGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiFusokuGaku
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiFusokuGaku.Appearance = Appearance7
        Me.lblYokukiKurikoshiFusokuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshiFusokuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiFusokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiFusokuGaku.JustifyFull = True
        Me.lblYokukiKurikoshiFusokuGaku.Location = New System.Drawing.Point(34, 951)
        Me.lblYokukiKurikoshiFusokuGaku.Name = "lblYokukiKurikoshiFusokuGaku"
        Me.lblYokukiKurikoshiFusokuGaku.Size = New System.Drawing.Size(225, 19)
        Me.lblYokukiKurikoshiFusokuGaku.TabIndex = 2526
        Me.lblYokukiKurikoshiFusokuGaku.Text = "翌期に繰り越すべき特別償却不足額"
        Me.lblYokukiKurikoshiFusokuGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKirisuteFusokuGaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTokiKirisuteFusokuGaku1.Appearance = Appearance8
        Me.lblTokiKirisuteFusokuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKirisuteFusokuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKirisuteFusokuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKirisuteFusokuGaku1.JustifyFull = True
        Me.lblTokiKirisuteFusokuGaku1.Location = New System.Drawing.Point(40, 983)
        Me.lblTokiKirisuteFusokuGaku1.Name = "lblTokiKirisuteFusokuGaku1"
        Me.lblTokiKirisuteFusokuGaku1.Size = New System.Drawing.Size(213, 19)
        Me.lblTokiKirisuteFusokuGaku1.TabIndex = 2525
        Me.lblTokiKirisuteFusokuGaku1.Text = "当期において切り捨てる特別償却"
        Me.lblTokiKirisuteFusokuGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKirisuteFusokuGaku2
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokiKirisuteFusokuGaku2.Appearance = Appearance9
        Me.lblTokiKirisuteFusokuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKirisuteFusokuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKirisuteFusokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKirisuteFusokuGaku2.JustifyFull = True
        Me.lblTokiKirisuteFusokuGaku2.Location = New System.Drawing.Point(40, 1001)
        Me.lblTokiKirisuteFusokuGaku2.Name = "lblTokiKirisuteFusokuGaku2"
        Me.lblTokiKirisuteFusokuGaku2.Size = New System.Drawing.Size(213, 19)
        Me.lblTokiKirisuteFusokuGaku2.TabIndex = 2524
        Me.lblTokiKirisuteFusokuGaku2.Text = "不足額又は合併等特別償却不足額"
        Me.lblTokiKirisuteFusokuGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiYokukiKurikoshiGaku1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSashihikiYokukiKurikoshiGaku1.Appearance = Appearance10
        Me.lblSashihikiYokukiKurikoshiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiYokukiKurikoshiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiYokukiKurikoshiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiYokukiKurikoshiGaku1.JustifyFull = True
        Me.lblSashihikiYokukiKurikoshiGaku1.Location = New System.Drawing.Point(50, 1023)
        Me.lblSashihikiYokukiKurikoshiGaku1.Name = "lblSashihikiYokukiKurikoshiGaku1"
        Me.lblSashihikiYokukiKurikoshiGaku1.Size = New System.Drawing.Size(181, 19)
        Me.lblSashihikiYokukiKurikoshiGaku1.TabIndex = 2523
        Me.lblSashihikiYokukiKurikoshiGaku1.Text = "差引翌期への繰越額"
        Me.lblSashihikiYokukiKurikoshiGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblGappeiShokyakuFusokuGaku1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblGappeiShokyakuFusokuGaku1.Appearance = Appearance11
        Me.lblGappeiShokyakuFusokuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGappeiShokyakuFusokuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGappeiShokyakuFusokuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGappeiShokyakuFusokuGaku1.Location = New System.Drawing.Point(37, 1144)
        Me.lblGappeiShokyakuFusokuGaku1.Name = "lblGappeiShokyakuFusokuGaku1"
        Me.lblGappeiShokyakuFusokuGaku1.Size = New System.Drawing.Size(199, 16)
        Me.lblGappeiShokyakuFusokuGaku1.TabIndex = 2522
        Me.lblGappeiShokyakuFusokuGaku1.Text = "適格組織再編成により引き継ぐ"
        Me.lblGappeiShokyakuFusokuGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiUchiwake3
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiUchiwake3.Appearance = Appearance12
        Me.lblYokukiKurikoshiUchiwake3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshiUchiwake3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiUchiwake3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiUchiwake3.Location = New System.Drawing.Point(75, 1067)
        Me.lblYokukiKurikoshiUchiwake3.Name = "lblYokukiKurikoshiUchiwake3"
        Me.lblYokukiKurikoshiUchiwake3.Size = New System.Drawing.Size(22, 40)
        Me.lblYokukiKurikoshiUchiwake3.TabIndex = 2521
        Me.lblYokukiKurikoshiUchiwake3.Text = "内訳"
        Me.lblYokukiKurikoshiUchiwake3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiUchiwake2
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiUchiwake2.Appearance = Appearance13
        Me.lblYokukiKurikoshiUchiwake2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshiUchiwake2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiUchiwake2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiUchiwake2.Location = New System.Drawing.Point(60, 1067)
        Me.lblYokukiKurikoshiUchiwake2.Name = "lblYokukiKurikoshiUchiwake2"
        Me.lblYokukiKurikoshiUchiwake2.Size = New System.Drawing.Size(22, 67)
        Me.lblYokukiKurikoshiUchiwake2.TabIndex = 2520
        Me.lblYokukiKurikoshiUchiwake2.Text = "繰越額の"
        Me.lblYokukiKurikoshiUchiwake2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiUchiwake1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiUchiwake1.Appearance = Appearance14
        Me.lblYokukiKurikoshiUchiwake1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshiUchiwake1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiUchiwake1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiUchiwake1.Location = New System.Drawing.Point(45, 1067)
        Me.lblYokukiKurikoshiUchiwake1.Name = "lblYokukiKurikoshiUchiwake1"
        Me.lblYokukiKurikoshiUchiwake1.Size = New System.Drawing.Size(22, 67)
        Me.lblYokukiKurikoshiUchiwake1.TabIndex = 2519
        Me.lblYokukiKurikoshiUchiwake1.Text = "翌期への"
        Me.lblYokukiKurikoshiUchiwake1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiShokyakuFusoku
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuFusoku.Appearance = Appearance15
        Me.lblTokiShokyakuFusoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiShokyakuFusoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiShokyakuFusoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuFusoku.Location = New System.Drawing.Point(4, 946)
        Me.lblTokiShokyakuFusoku.Name = "lblTokiShokyakuFusoku"
        Me.lblTokiShokyakuFusoku.Size = New System.Drawing.Size(15, 191)
        Me.lblTokiShokyakuFusoku.TabIndex = 2518
        Me.lblTokiShokyakuFusoku.Text = "特 別 償 却 不 足 額"
        Me.lblTokiShokyakuFusoku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNo22
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblNo22.Appearance = Appearance16
        Me.lblNo22.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo22.JustifyFull = True
        Me.lblNo22.Location = New System.Drawing.Point(272, 1143)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo22.Size = New System.Drawing.Size(16, 44)
        Me.lblNo22.TabIndex = 2517
        Me.lblNo22.Text = "22"
        '
        'lblNo21
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblNo21.Appearance = Appearance17
        Me.lblNo21.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo21.JustifyFull = True
        Me.lblNo21.Location = New System.Drawing.Point(272, 1103)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo21.Size = New System.Drawing.Size(16, 34)
        Me.lblNo21.TabIndex = 2516
        Me.lblNo21.Text = "21"
        '
        'lblNo20
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance18
        Me.lblNo20.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo20.JustifyFull = True
        Me.lblNo20.Location = New System.Drawing.Point(272, 1063)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo20.Size = New System.Drawing.Size(16, 34)
        Me.lblNo20.TabIndex = 2515
        Me.lblNo20.Text = "20"
        '
        'lblNo19
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance19
        Me.lblNo19.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo19.JustifyFull = True
        Me.lblNo19.Location = New System.Drawing.Point(272, 1023)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo19.Size = New System.Drawing.Size(16, 34)
        Me.lblNo19.TabIndex = 2514
        Me.lblNo19.Text = "19"
        '
        'lblNo18
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblNo18.Appearance = Appearance20
        Me.lblNo18.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo18.JustifyFull = True
        Me.lblNo18.Location = New System.Drawing.Point(272, 983)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo18.Size = New System.Drawing.Size(16, 34)
        Me.lblNo18.TabIndex = 2513
        Me.lblNo18.Text = "18"
        '
        'lblNo17
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = Appearance21
        Me.lblNo17.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo17.JustifyFull = True
        Me.lblNo17.Location = New System.Drawing.Point(272, 943)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo17.Size = New System.Drawing.Size(16, 34)
        Me.lblNo17.TabIndex = 2512
        Me.lblNo17.Text = "17"
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine73.Location = New System.Drawing.Point(112, 1061)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine73.TabIndex = 2511
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine72.Location = New System.Drawing.Point(269, 941)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine72.TabIndex = 2510
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.Location = New System.Drawing.Point(269, 1021)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine71.TabIndex = 2509
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine70.Location = New System.Drawing.Point(269, 1061)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine70.TabIndex = 2508
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine69.Location = New System.Drawing.Point(269, 981)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine69.TabIndex = 2507
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.Location = New System.Drawing.Point(269, 1101)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine68.TabIndex = 2506
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(269, 1141)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine67.TabIndex = 2505
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.Location = New System.Drawing.Point(24, 940)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine66.TabIndex = 2504
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(1, 1140)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine65.TabIndex = 2503
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(25, 1060)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine64.TabIndex = 2502
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(112, 1100)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(179, 1)
        Me.JalnorexLine63.TabIndex = 2501
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(25, 980)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine62.TabIndex = 2500
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(25, 1020)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine61.TabIndex = 2499
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(1, 1190)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine60.TabIndex = 2498
        Me.JalnorexLine60.TabStop = False
        '
        'lblTekiyoJoKo
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTekiyoJoKo.Appearance = Appearance22
        Me.lblTekiyoJoKo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyoJoKo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyoJoKo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoJoKo.JustifyFull = True
        Me.lblTekiyoJoKo.Location = New System.Drawing.Point(34, 486)
        Me.lblTekiyoJoKo.Name = "lblTekiyoJoKo"
        Me.lblTekiyoJoKo.Size = New System.Drawing.Size(225, 19)
        Me.lblTekiyoJoKo.TabIndex = 2497
        Me.lblTekiyoJoKo.Text = "旧租税特別措置法適用条項"
        Me.lblTekiyoJoKo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSpecialShokyakuLimitGaku
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblSpecialShokyakuLimitGaku.Appearance = Appearance23
        Me.lblSpecialShokyakuLimitGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSpecialShokyakuLimitGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSpecialShokyakuLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShokyakuLimitGaku.JustifyFull = True
        Me.lblSpecialShokyakuLimitGaku.Location = New System.Drawing.Point(56, 561)
        Me.lblSpecialShokyakuLimitGaku.Name = "lblSpecialShokyakuLimitGaku"
        Me.lblSpecialShokyakuLimitGaku.Size = New System.Drawing.Size(181, 19)
        Me.lblSpecialShokyakuLimitGaku.TabIndex = 2496
        Me.lblSpecialShokyakuLimitGaku.Text = "特別償却限度額"
        Me.lblSpecialShokyakuLimitGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiShokyakuLimitGakuTotal2
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuLimitGakuTotal2.Appearance = Appearance24
        Me.lblTokiShokyakuLimitGakuTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiShokyakuLimitGakuTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiShokyakuLimitGakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuLimitGakuTotal2.Location = New System.Drawing.Point(103, 660)
        Me.lblTokiShokyakuLimitGakuTotal2.Name = "lblTokiShokyakuLimitGakuTotal2"
        Me.lblTokiShokyakuLimitGakuTotal2.Size = New System.Drawing.Size(88, 19)
        Me.lblTokiShokyakuLimitGakuTotal2.TabIndex = 2495
        Me.lblTokiShokyakuLimitGakuTotal2.Text = "(6)+(8)+(9)"
        Me.lblTokiShokyakuLimitGakuTotal2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblZenkiKurikoshiFusokuGaku2
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiFusokuGaku2.Appearance = Appearance25
        Me.lblZenkiKurikoshiFusokuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiKurikoshiFusokuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiKurikoshiFusokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiFusokuGaku2.Location = New System.Drawing.Point(33, 620)
        Me.lblZenkiKurikoshiFusokuGaku2.Name = "lblZenkiKurikoshiFusokuGaku2"
        Me.lblZenkiKurikoshiFusokuGaku2.Size = New System.Drawing.Size(227, 19)
        Me.lblZenkiKurikoshiFusokuGaku2.TabIndex = 2494
        Me.lblZenkiKurikoshiFusokuGaku2.Text = "又は合併等特別償却不足額"
        Me.lblZenkiKurikoshiFusokuGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiShokyakuLimitGakuTotal1
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuLimitGakuTotal1.Appearance = Appearance26
        Me.lblTokiShokyakuLimitGakuTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiShokyakuLimitGakuTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiShokyakuLimitGakuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuLimitGakuTotal1.JustifyFull = True
        Me.lblTokiShokyakuLimitGakuTotal1.Location = New System.Drawing.Point(72, 644)
        Me.lblTokiShokyakuLimitGakuTotal1.Name = "lblTokiShokyakuLimitGakuTotal1"
        Me.lblTokiShokyakuLimitGakuTotal1.Size = New System.Drawing.Size(149, 19)
        Me.lblTokiShokyakuLimitGakuTotal1.TabIndex = 2493
        Me.lblTokiShokyakuLimitGakuTotal1.Text = "合計"
        Me.lblTokiShokyakuLimitGakuTotal1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblZenkiKurikoshiFusokuGaku1
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiFusokuGaku1.Appearance = Appearance27
        Me.lblZenkiKurikoshiFusokuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiKurikoshiFusokuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiKurikoshiFusokuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiFusokuGaku1.Location = New System.Drawing.Point(33, 604)
        Me.lblZenkiKurikoshiFusokuGaku1.Name = "lblZenkiKurikoshiFusokuGaku1"
        Me.lblZenkiKurikoshiFusokuGaku1.Size = New System.Drawing.Size(227, 19)
        Me.lblZenkiKurikoshiFusokuGaku1.TabIndex = 2491
        Me.lblZenkiKurikoshiFusokuGaku1.Text = "前期から繰り越した特別償却不足額"
        Me.lblZenkiKurikoshiFusokuGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNo10
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance28
        Me.lblNo10.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo10.JustifyFull = True
        Me.lblNo10.Location = New System.Drawing.Point(272, 643)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo10.Size = New System.Drawing.Size(16, 34)
        Me.lblNo10.TabIndex = 2490
        Me.lblNo10.Text = "10"
        '
        'lblNo9
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance29
        Me.lblNo9.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo9.JustifyFull = True
        Me.lblNo9.Location = New System.Drawing.Point(275, 603)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo9.Size = New System.Drawing.Size(16, 34)
        Me.lblNo9.TabIndex = 2489
        Me.lblNo9.Text = "9"
        '
        'lblNo8
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance30
        Me.lblNo8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo8.JustifyFull = True
        Me.lblNo8.Location = New System.Drawing.Point(275, 543)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo8.Size = New System.Drawing.Size(16, 54)
        Me.lblNo8.TabIndex = 2488
        Me.lblNo8.Text = "8"
        '
        'lblNo7
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance31
        Me.lblNo7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo7.JustifyFull = True
        Me.lblNo7.Location = New System.Drawing.Point(275, 453)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo7.Size = New System.Drawing.Size(16, 84)
        Me.lblNo7.TabIndex = 2487
        Me.lblNo7.Text = "7"
        '
        'lblTokiShokyakuLimit
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuLimit.Appearance = Appearance32
        Me.lblTokiShokyakuLimit.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiShokyakuLimit.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiShokyakuLimit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuLimit.Location = New System.Drawing.Point(4, 418)
        Me.lblTokiShokyakuLimit.Name = "lblTokiShokyakuLimit"
        Me.lblTokiShokyakuLimit.Size = New System.Drawing.Size(15, 255)
        Me.lblTokiShokyakuLimit.TabIndex = 2486
        Me.lblTokiShokyakuLimit.Text = "当 期 分 の 償 却 限 度 額"
        Me.lblTokiShokyakuLimit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(269, 640)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine59.TabIndex = 2485
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(269, 600)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine57.TabIndex = 2483
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(269, 540)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine56.TabIndex = 2482
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(25, 640)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine55.TabIndex = 2481
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(25, 600)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine54.TabIndex = 2480
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(25, 540)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine53.TabIndex = 2479
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(269, 450)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 90)
        Me.JalnorexLine52.TabIndex = 2478
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(24, ScrollMidUeValue)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 270)
        Me.JalnorexLine51.TabIndex = 2477
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(1, 680)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine50.TabIndex = 2476
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 1440)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(810, 2)
        Me.JalnorexLine16.TabIndex = 1504
        Me.JalnorexLine16.TabStop = False
        '
        'lblSubTitle2
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblSubTitle2.Appearance = Appearance33
        Me.lblSubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.Location = New System.Drawing.Point(176, 1191)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(511, 29)
        Me.lblSubTitle2.TabIndex = 2475
        Me.lblSubTitle2.Text = "Ⅱ　一時償却が認められる繰延資産の償却額の計算に関する明細書"
        '
        'lblNo27
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblNo27.Appearance = Appearance34
        Me.lblNo27.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo27.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo27.JustifyFull = True
        Me.lblNo27.Location = New System.Drawing.Point(272, 1403)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo27.Size = New System.Drawing.Size(16, 34)
        Me.lblNo27.TabIndex = 2474
        Me.lblNo27.Text = "27"
        '
        'lblNo26
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblNo26.Appearance = Appearance35
        Me.lblNo26.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo26.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNo26.JustifyFull = True
        Me.lblNo26.Location = New System.Drawing.Point(272, 1363)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo26.Size = New System.Drawing.Size(16, 34)
        Me.lblNo26.TabIndex = 2473
        Me.lblNo26.Text = "26"
        '
        'ItemNumberLabel25
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel25.Appearance = Appearance36
        Me.ItemNumberLabel25.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel25.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel25.JustifyFull = True
        Me.ItemNumberLabel25.Location = New System.Drawing.Point(272, 1314)
        Me.ItemNumberLabel25.Name = "lblNo25"
        Me.ItemNumberLabel25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel25.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel25.TabIndex = 2472
        Me.ItemNumberLabel25.Text = "25"
        '
        'ItemNumberLabel24
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel24.Appearance = Appearance37
        Me.ItemNumberLabel24.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel24.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel24.JustifyFull = True
        Me.ItemNumberLabel24.Location = New System.Drawing.Point(272, 1263)
        Me.ItemNumberLabel24.Name = "lblNo24"
        Me.ItemNumberLabel24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel24.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel24.TabIndex = 2471
        Me.ItemNumberLabel24.Text = "24"
        '
        'ItemNumberLabel23
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel23.Appearance = Appearance38
        Me.ItemNumberLabel23.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel23.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel23.JustifyFull = True
        Me.ItemNumberLabel23.Location = New System.Drawing.Point(272, 1224)
        Me.ItemNumberLabel23.Name = "lblNo23"
        Me.ItemNumberLabel23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel23.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel23.TabIndex = 2470
        Me.ItemNumberLabel23.Text = "23"
        '
        'lblKintoLine18
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKintoLine18.Appearance = Appearance39
        Me.lblKintoLine18.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine18.JustifyFull = True
        Me.lblKintoLine18.Location = New System.Drawing.Point(16, 1403)
        Me.lblKintoLine18.Name = "lblKintoLine18"
        Me.lblKintoLine18.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine18.TabIndex = 2469
        Me.lblKintoLine18.Text = "期末現在の帳簿価額"
        Me.lblKintoLine18.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine17
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKintoLine17.Appearance = Appearance40
        Me.lblKintoLine17.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine17.JustifyFull = True
        Me.lblKintoLine17.Location = New System.Drawing.Point(32, 1366)
        Me.lblKintoLine17.Name = "lblKintoLine17"
        Me.lblKintoLine17.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine17.TabIndex = 2468
        Me.lblKintoLine17.Text = "当期償却額"
        Me.lblKintoLine17.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine16
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKintoLine16.Appearance = Appearance41
        Me.lblKintoLine16.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine16.JustifyFull = True
        Me.lblKintoLine16.Location = New System.Drawing.Point(16, 1312)
        Me.lblKintoLine16.Name = "lblKintoLine16"
        Me.lblKintoLine16.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine16.TabIndex = 2467
        Me.lblKintoLine16.Text = "前期までに償却した金額"
        Me.lblKintoLine16.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine15
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKintoLine15.Appearance = Appearance42
        Me.lblKintoLine15.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine15.JustifyFull = True
        Me.lblKintoLine15.Location = New System.Drawing.Point(16, 1263)
        Me.lblKintoLine15.Name = "lblKintoLine15"
        Me.lblKintoLine15.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine15.TabIndex = 2466
        Me.lblKintoLine15.Text = "支出した金額"
        Me.lblKintoLine15.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine14
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblKintoLine14.Appearance = Appearance43
        Me.lblKintoLine14.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine14.JustifyFull = True
        Me.lblKintoLine14.Location = New System.Drawing.Point(16, 1224)
        Me.lblKintoLine14.Name = "lblKintoLine14"
        Me.lblKintoLine14.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine14.TabIndex = 2465
        Me.lblKintoLine14.Text = "繰延資産の種類"
        Me.lblKintoLine14.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(269, 1400)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine49.TabIndex = 2464
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(269, 1360)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine48.TabIndex = 2463
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(269, 1301)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine47.TabIndex = 2462
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(269, 1260)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine46.TabIndex = 2461
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(269, 1220)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine45.TabIndex = 2460
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 1440)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine44.TabIndex = 2459
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(1, 1400)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine26.TabIndex = 2458
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(1, 1360)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine43.TabIndex = 2457
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(1, 1300)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine25.TabIndex = 2455
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(1, 1260)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine24.TabIndex = 2454
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(1, 1220)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine4.TabIndex = 2453
        Me.JalnorexLine4.TabStop = False
        '
        'lblKintoLine135
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKintoLine135.Appearance = Appearance44
        Me.lblKintoLine135.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine135.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine135.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine135.Location = New System.Drawing.Point(106, 921)
        Me.lblKintoLine135.Name = "lblKintoLine135"
        Me.lblKintoLine135.Size = New System.Drawing.Size(104, 16)
        Me.lblKintoLine135.TabIndex = 2451
        Me.lblKintoLine135.Text = "(13)+(14)-(15)"
        Me.lblKintoLine135.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine134
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblKintoLine134.Appearance = Appearance45
        Me.lblKintoLine134.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine134.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine134.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine134.JustifyFull = True
        Me.lblKintoLine134.Location = New System.Drawing.Point(45, 901)
        Me.lblKintoLine134.Name = "lblKintoLine134"
        Me.lblKintoLine134.Size = New System.Drawing.Size(208, 24)
        Me.lblKintoLine134.TabIndex = 2450
        Me.lblKintoLine134.Text = "差引合計翌期への繰越額"
        Me.lblKintoLine134.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine133
        '
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKintoLine133.Appearance = Appearance46
        Me.lblKintoLine133.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine133.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine133.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine133.Location = New System.Drawing.Point(50, 881)
        Me.lblKintoLine133.Name = "lblKintoLine133"
        Me.lblKintoLine133.Size = New System.Drawing.Size(208, 16)
        Me.lblKintoLine133.TabIndex = 2449
        Me.lblKintoLine133.Text = "((12)と(14)のうち少ない金額)"
        Me.lblKintoLine133.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine132
        '
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKintoLine132.Appearance = Appearance47
        Me.lblKintoLine132.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine132.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine132.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine132.JustifyFull = True
        Me.lblKintoLine132.Location = New System.Drawing.Point(45, 861)
        Me.lblKintoLine132.Name = "lblKintoLine132"
        Me.lblKintoLine132.Size = New System.Drawing.Size(208, 24)
        Me.lblKintoLine132.TabIndex = 2448
        Me.lblKintoLine132.Text = "同上のうち当期損金認容額"
        Me.lblKintoLine132.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine131
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKintoLine131.Appearance = Appearance48
        Me.lblKintoLine131.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine131.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine131.JustifyFull = True
        Me.lblKintoLine131.Location = New System.Drawing.Point(45, 814)
        Me.lblKintoLine131.Name = "lblKintoLine131"
        Me.lblKintoLine131.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine131.TabIndex = 2447
        Me.lblKintoLine131.Text = "前期からの繰越額"
        Me.lblKintoLine131.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ItemNumberLabel16
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel16.Appearance = Appearance49
        Me.ItemNumberLabel16.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel16.JustifyFull = True
        Me.ItemNumberLabel16.Location = New System.Drawing.Point(272, 903)
        Me.ItemNumberLabel16.Name = "lblNo16"
        Me.ItemNumberLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel16.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel16.TabIndex = 2446
        Me.ItemNumberLabel16.Text = "16"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(269, 901)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine42.TabIndex = 2445
        Me.JalnorexLine42.TabStop = False
        '
        'ItemNumberLabel15
        '
        Appearance50.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel15.Appearance = Appearance50
        Me.ItemNumberLabel15.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel15.JustifyFull = True
        Me.ItemNumberLabel15.Location = New System.Drawing.Point(272, 863)
        Me.ItemNumberLabel15.Name = "lblNo15"
        Me.ItemNumberLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel15.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel15.TabIndex = 2444
        Me.ItemNumberLabel15.Text = "15"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(269, 861)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine41.TabIndex = 2443
        Me.JalnorexLine41.TabStop = False
        '
        'ItemNumberLabel14
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel14.Appearance = Appearance51
        Me.ItemNumberLabel14.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel14.JustifyFull = True
        Me.ItemNumberLabel14.Location = New System.Drawing.Point(272, 813)
        Me.ItemNumberLabel14.Name = "lblNo14"
        Me.ItemNumberLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel14.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel14.TabIndex = 2442
        Me.ItemNumberLabel14.Text = "14"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(269, 801)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine40.TabIndex = 2441
        Me.JalnorexLine40.TabStop = False
        '
        'lblKintoLine13
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblKintoLine13.Appearance = Appearance52
        Me.lblKintoLine13.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine13.Location = New System.Drawing.Point(4, 806)
        Me.lblKintoLine13.Name = "lblKintoLine13"
        Me.lblKintoLine13.Size = New System.Drawing.Size(17, 128)
        Me.lblKintoLine13.TabIndex = 2440
        Me.lblKintoLine13.Text = "償 却 超 過 額"
        Me.lblKintoLine13.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(25, 900)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine39.TabIndex = 2439
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(25, 860)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine38.TabIndex = 2438
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(24, ScrollMidShitaValue)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine37.TabIndex = 2437
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(1, 940)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine36.TabIndex = 2436
        Me.JalnorexLine36.TabStop = False
        '
        'ItemNumberLabel13
        '
        Appearance53.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel13.Appearance = Appearance53
        Me.ItemNumberLabel13.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel13.JustifyFull = True
        Me.ItemNumberLabel13.Location = New System.Drawing.Point(272, 764)
        Me.ItemNumberLabel13.Name = "lblNo13"
        Me.ItemNumberLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel13.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel13.TabIndex = 2435
        Me.ItemNumberLabel13.Text = "13"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(269, 760)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine35.TabIndex = 2434
        Me.JalnorexLine35.TabStop = False
        '
        'lblKintoLine123
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKintoLine123.Appearance = Appearance54
        Me.lblKintoLine123.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine123.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine123.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine123.JustifyFull = True
        Me.lblKintoLine123.Location = New System.Drawing.Point(45, 765)
        Me.lblKintoLine123.Name = "lblKintoLine123"
        Me.lblKintoLine123.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine123.TabIndex = 2433
        Me.lblKintoLine123.Text = "償却超過額"
        Me.lblKintoLine123.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine122
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKintoLine122.Appearance = Appearance55
        Me.lblKintoLine122.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine122.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine122.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine122.Location = New System.Drawing.Point(112, 741)
        Me.lblKintoLine122.Name = "lblKintoLine122"
        Me.lblKintoLine122.Size = New System.Drawing.Size(74, 19)
        Me.lblKintoLine122.TabIndex = 2432
        Me.lblKintoLine122.Text = "(10)－(11)"
        Me.lblKintoLine122.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine121
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKintoLine121.Appearance = Appearance56
        Me.lblKintoLine121.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine121.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine121.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine121.JustifyFull = True
        Me.lblKintoLine121.Location = New System.Drawing.Point(45, 723)
        Me.lblKintoLine121.Name = "lblKintoLine121"
        Me.lblKintoLine121.Size = New System.Drawing.Size(208, 19)
        Me.lblKintoLine121.TabIndex = 2431
        Me.lblKintoLine121.Text = "償却不足額"
        Me.lblKintoLine121.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ItemNumberLabel12
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel12.Appearance = Appearance57
        Me.ItemNumberLabel12.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel12.JustifyFull = True
        Me.ItemNumberLabel12.Location = New System.Drawing.Point(272, 724)
        Me.ItemNumberLabel12.Name = "lblNo12"
        Me.ItemNumberLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel12.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel12.TabIndex = 2430
        Me.ItemNumberLabel12.Text = "12"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(269, 720)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine34.TabIndex = 2429
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(25, 760)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine33.TabIndex = 2428
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(1, ScrollMidShitaValue)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine32.TabIndex = 2427
        Me.JalnorexLine32.TabStop = False
        '
        'lblKintoLine12
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKintoLine12.Appearance = Appearance58
        Me.lblKintoLine12.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine12.Location = New System.Drawing.Point(4, 728)
        Me.lblKintoLine12.Name = "lblKintoLine12"
        Me.lblKintoLine12.Size = New System.Drawing.Size(17, 64)
        Me.lblKintoLine12.TabIndex = 2426
        Me.lblKintoLine12.Text = "差 引"
        Me.lblKintoLine12.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(24, 721)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine31.TabIndex = 2425
        Me.JalnorexLine31.TabStop = False
        '
        'ItemNumberLabel11
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel11.Appearance = Appearance59
        Me.ItemNumberLabel11.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel11.JustifyFull = True
        Me.ItemNumberLabel11.Location = New System.Drawing.Point(272, 684)
        Me.ItemNumberLabel11.Name = "lblNo11"
        Me.ItemNumberLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel11.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel11.TabIndex = 2424
        Me.ItemNumberLabel11.Text = "11"
        '
        'lblKintoLine11
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKintoLine11.Appearance = Appearance60
        Me.lblKintoLine11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine11.JustifyFull = True
        Me.lblKintoLine11.Location = New System.Drawing.Point(32, 685)
        Me.lblKintoLine11.Name = "lblKintoLine11"
        Me.lblKintoLine11.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine11.TabIndex = 2423
        Me.lblKintoLine11.Text = "当期償却額"
        Me.lblKintoLine11.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(269, 681)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine30.TabIndex = 2422
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(1, 720)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine29.TabIndex = 2421
        Me.JalnorexLine29.TabStop = False
        '
        'ItemNumberLabel6
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel6.Appearance = Appearance61
        Me.ItemNumberLabel6.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel6.JustifyFull = True
        Me.ItemNumberLabel6.Location = New System.Drawing.Point(275, 413)
        Me.ItemNumberLabel6.Name = "lblNo6"
        Me.ItemNumberLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel6.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel6.TabIndex = 2420
        Me.ItemNumberLabel6.Text = "6"
        '
        'lblKintoLine102
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKintoLine102.Appearance = Appearance62
        Me.lblKintoLine102.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine102.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine102.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine102.Location = New System.Drawing.Point(103, 430)
        Me.lblKintoLine102.Name = "lblKintoLine102"
        Me.lblKintoLine102.Size = New System.Drawing.Size(88, 19)
        Me.lblKintoLine102.TabIndex = 2419
        Me.lblKintoLine102.Text = "(3)×(5)/(4)"
        Me.lblKintoLine102.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKintoLine101
        '
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblKintoLine101.Appearance = Appearance63
        Me.lblKintoLine101.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine101.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine101.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine101.Location = New System.Drawing.Point(28, 414)
        Me.lblKintoLine101.Name = "lblKintoLine101"
        Me.lblKintoLine101.Size = New System.Drawing.Size(238, 19)
        Me.lblKintoLine101.TabIndex = 2418
        Me.lblKintoLine101.Text = " 当 期 分 の 普 通 償 却 限 度 額"
        Me.lblKintoLine101.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(269, ScrollMidUeValue)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine28.TabIndex = 2417
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(25, 450)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(266, 1)
        Me.JalnorexLine27.TabIndex = 2416
        Me.JalnorexLine27.TabStop = False
        '
        'lblKintoLine9
        '
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKintoLine9.Appearance = Appearance64
        Me.lblKintoLine9.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine9.JustifyFull = True
        Me.lblKintoLine9.Location = New System.Drawing.Point(16, 375)
        Me.lblKintoLine9.Name = "lblKintoLine9"
        Me.lblKintoLine9.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine9.TabIndex = 2415
        Me.lblKintoLine9.Text = "前期までに償却した月数"
        Me.lblKintoLine9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(269, 370)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine23.TabIndex = 2414
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(1, ScrollMidUeValue)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine22.TabIndex = 2413
        Me.JalnorexLine22.TabStop = False
        '
        'lblKintoLine8
        '
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblKintoLine8.Appearance = Appearance65
        Me.lblKintoLine8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine8.JustifyFull = True
        Me.lblKintoLine8.Location = New System.Drawing.Point(16, 335)
        Me.lblKintoLine8.Name = "lblKintoLine8"
        Me.lblKintoLine8.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine8.TabIndex = 2412
        Me.lblKintoLine8.Text = "前期までに償却した額"
        Me.lblKintoLine8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(269, 331)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine21.TabIndex = 2411
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(1, 370)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine20.TabIndex = 2410
        Me.JalnorexLine20.TabStop = False
        '
        'lblKintoLine7
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblKintoLine7.Appearance = Appearance66
        Me.lblKintoLine7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine7.Location = New System.Drawing.Point(32, 293)
        Me.lblKintoLine7.Name = "lblKintoLine7"
        Me.lblKintoLine7.Size = New System.Drawing.Size(208, 34)
        Me.lblKintoLine7.TabIndex = 2409
        Me.lblKintoLine7.Text = "当 期 の 期 間 の う ち に 含 ま れ る 償 却 期 間 の 月 数"
        Me.lblKintoLine7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ItemNumberLabel5
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel5.Appearance = Appearance67
        Me.ItemNumberLabel5.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel5.JustifyFull = True
        Me.ItemNumberLabel5.Location = New System.Drawing.Point(275, 294)
        Me.ItemNumberLabel5.Name = "lblNo5"
        Me.ItemNumberLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel5.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel5.TabIndex = 2408
        Me.ItemNumberLabel5.Text = "5"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(269, 290)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine19.TabIndex = 2407
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 330)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine18.TabIndex = 2406
        Me.JalnorexLine18.TabStop = False
        '
        'lblKintoLine6
        '
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKintoLine6.Appearance = Appearance68
        Me.lblKintoLine6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine6.JustifyFull = True
        Me.lblKintoLine6.Location = New System.Drawing.Point(16, 255)
        Me.lblKintoLine6.Name = "lblKintoLine6"
        Me.lblKintoLine6.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine6.TabIndex = 2405
        Me.lblKintoLine6.Text = "償却期間の月数"
        Me.lblKintoLine6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ItemNumberLabel4
        '
        Appearance69.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel4.Appearance = Appearance69
        Me.ItemNumberLabel4.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel4.JustifyFull = True
        Me.ItemNumberLabel4.Location = New System.Drawing.Point(275, 253)
        Me.ItemNumberLabel4.Name = "lblNo4"
        Me.ItemNumberLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel4.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel4.TabIndex = 2404
        Me.ItemNumberLabel4.Text = "4"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(269, 251)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine17.TabIndex = 2403
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(1, 290)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine15.TabIndex = 2402
        Me.JalnorexLine15.TabStop = False
        '
        'lblKintoLine5
        '
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKintoLine5.Appearance = Appearance70
        Me.lblKintoLine5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine5.JustifyFull = True
        Me.lblKintoLine5.Location = New System.Drawing.Point(16, 215)
        Me.lblKintoLine5.Name = "lblKintoLine5"
        Me.lblKintoLine5.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine5.TabIndex = 2401
        Me.lblKintoLine5.Text = "支出した金額"
        Me.lblKintoLine5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ItemNumberLabel3
        '
        Appearance71.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel3.Appearance = Appearance71
        Me.ItemNumberLabel3.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel3.JustifyFull = True
        Me.ItemNumberLabel3.Location = New System.Drawing.Point(275, 211)
        Me.ItemNumberLabel3.Name = "lblNo3"
        Me.ItemNumberLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel3.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel3.TabIndex = 2400
        Me.ItemNumberLabel3.Text = "3"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(269, 210)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine14.TabIndex = 2399
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(1, 250)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine13.TabIndex = 2398
        Me.JalnorexLine13.TabStop = False
        '
        'ItemNumberLabel2
        '
        Appearance72.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel2.Appearance = Appearance72
        Me.ItemNumberLabel2.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel2.JustifyFull = True
        Me.ItemNumberLabel2.Location = New System.Drawing.Point(275, 174)
        Me.ItemNumberLabel2.Name = "lblNo2"
        Me.ItemNumberLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel2.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel2.TabIndex = 2397
        Me.ItemNumberLabel2.Text = "2"
        '
        'lblKintoLine4
        '
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKintoLine4.Appearance = Appearance73
        Me.lblKintoLine4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine4.JustifyFull = True
        Me.lblKintoLine4.Location = New System.Drawing.Point(16, 175)
        Me.lblKintoLine4.Name = "lblKintoLine4"
        Me.lblKintoLine4.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine4.TabIndex = 2396
        Me.lblKintoLine4.Text = "支出した年月"
        Me.lblKintoLine4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(269, 171)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine12.TabIndex = 2395
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(1, 210)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine10.TabIndex = 2394
        Me.JalnorexLine10.TabStop = False
        '
        'lblKintoLine3
        '
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKintoLine3.Appearance = Appearance74
        Me.lblKintoLine3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine3.JustifyFull = True
        Me.lblKintoLine3.Location = New System.Drawing.Point(16, 135)
        Me.lblKintoLine3.Name = "lblKintoLine3"
        Me.lblKintoLine3.Size = New System.Drawing.Size(241, 34)
        Me.lblKintoLine3.TabIndex = 2393
        Me.lblKintoLine3.Text = "繰延資産の種類"
        Me.lblKintoLine3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(1, 170)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine9.TabIndex = 2392
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(269, 131)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine8.TabIndex = 2391
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 130)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine7.TabIndex = 2390
        Me.JalnorexLine7.TabStop = False
        '
        'lblKintoLine2
        '
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblKintoLine2.Appearance = Appearance75
        Me.lblKintoLine2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine2.JustifyFull = True
        Me.lblKintoLine2.Location = New System.Drawing.Point(52, 95)
        Me.lblKintoLine2.Name = "lblKintoLine2"
        Me.lblKintoLine2.Size = New System.Drawing.Size(186, 34)
        Me.lblKintoLine2.TabIndex = 2389
        Me.lblKintoLine2.Text = "端数処理"
        Me.lblKintoLine2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(1, 90)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine6.TabIndex = 2388
        Me.JalnorexLine6.TabStop = False
        '
        'ItemNumberLabel1
        '
        Appearance76.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel1.Appearance = Appearance76
        Me.ItemNumberLabel1.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemNumberLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemNumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.ItemNumberLabel1.JustifyFull = True
        Me.ItemNumberLabel1.Location = New System.Drawing.Point(275, 134)
        Me.ItemNumberLabel1.Name = "lblNo1"
        Me.ItemNumberLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel1.Size = New System.Drawing.Size(16, 34)
        Me.ItemNumberLabel1.TabIndex = 2387
        Me.ItemNumberLabel1.Text = "1"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(1, 50)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine5.TabIndex = 2386
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(1, 32)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine11.TabIndex = 2385
        Me.JalnorexLine11.TabStop = False
        '
        'lblKintoLine1
        '
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblKintoLine1.Appearance = Appearance77
        Me.lblKintoLine1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoLine1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoLine1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoLine1.JustifyFull = True
        Me.lblKintoLine1.Location = New System.Drawing.Point(52, 55)
        Me.lblKintoLine1.Name = "lblKintoLine1"
        Me.lblKintoLine1.Size = New System.Drawing.Size(186, 34)
        Me.lblKintoLine1.TabIndex = 1749
        Me.lblKintoLine1.Text = "入力方式"
        Me.lblKintoLine1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1440)
        Me.JalnorexLine2.TabIndex = 1179
        Me.JalnorexLine2.TabStop = False
        '
        'dgdKintoShokyakuGokei
        '
        Me.dgdKintoShokyakuGokei.AllowTabsResize = False
        Me.dgdKintoShokyakuGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdKintoShokyakuGokei.Controls.Add(Me.shtKintoShokyakuGokei)
        Me.dgdKintoShokyakuGokei.KeepHighlighted = False
        Me.dgdKintoShokyakuGokei.Location = New System.Drawing.Point(680, 32)
        Me.dgdKintoShokyakuGokei.Name = "dgdKintoShokyakuGokei"
        Me.dgdKintoShokyakuGokei.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdKintoShokyakuGokei.ShowTabs = False
        Me.dgdKintoShokyakuGokei.Size = New System.Drawing.Size(129, 1427)
        Me.dgdKintoShokyakuGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKintoShokyakuGokei.TabIndex = 1
        '
        'shtKintoShokyakuGokei
        '
        Me.shtKintoShokyakuGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKintoShokyakuGokei.AutoScroll = True
        Me.shtKintoShokyakuGokei.CustomToolTipInfo = ToolTipData4
        Me.shtKintoShokyakuGokei.Data = CType(resources.GetObject("shtKintoShokyakuGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKintoShokyakuGokei.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtKintoShokyakuGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKintoShokyakuGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKintoShokyakuGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtKintoShokyakuGokei.Name = "shtKintoShokyakuGokei"
        Me.shtKintoShokyakuGokei.Size = New System.Drawing.Size(127, 1408)
        Me.shtKintoShokyakuGokei.TabIndex = 1
        Me.shtKintoShokyakuGokei.TabStop = False
        Me.shtKintoShokyakuGokei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdKintoShokyaku
        '
        Me.dgdKintoShokyaku.AllowTabsResize = False
        Me.dgdKintoShokyaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdKintoShokyaku.Controls.Add(Me.shtKintoShokyaku)
        Me.dgdKintoShokyaku.KeepHighlighted = False
        Me.dgdKintoShokyaku.Location = New System.Drawing.Point(291, 32)
        Me.dgdKintoShokyaku.Name = "dgdKintoShokyaku"
        Me.dgdKintoShokyaku.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdKintoShokyaku.ShowTabs = False
        Me.dgdKintoShokyaku.Size = New System.Drawing.Size(392, 1427)
        Me.dgdKintoShokyaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKintoShokyaku.TabIndex = 0
        '
        'shtKintoShokyaku
        '
        Me.shtKintoShokyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKintoShokyaku.CustomToolTipInfo = ToolTipData9
        Me.shtKintoShokyaku.Data = CType(resources.GetObject("shtKintoShokyaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKintoShokyaku.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtKintoShokyaku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtKintoShokyaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKintoShokyaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKintoShokyaku.Location = New System.Drawing.Point(1, 1)
        Me.shtKintoShokyaku.Name = "shtKintoShokyaku"
        Me.shtKintoShokyaku.Size = New System.Drawing.Size(390, 1408)
        Me.shtKintoShokyaku.TabIndex = 0
        Me.shtKintoShokyaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblSubTitle1
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = Appearance78
        Me.lblSubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.Location = New System.Drawing.Point(256, 8)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(316, 17)
        Me.lblSubTitle1.TabIndex = 1599
        Me.lblSubTitle1.Text = "Ⅰ　均等償却を行う繰延資産の償却額の計算に関する明細書"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(808, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1440)
        Me.JalnorexLine3.TabIndex = 1429
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine1.TabIndex = 1177
        Me.JalnorexLine1.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance79.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance79
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 104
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
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'KintoShokyakuForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlKurikoshiShokyaku)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB16x06_2"
        Me.ReportClassName = New String() {"HtsB16x06Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlKurikoshiShokyaku, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlKurikoshiShokyaku.ResumeLayout(False)
        Me.dgdKintoShokyakuGokei.ResumeLayout(False)
        CType(Me.shtKintoShokyakuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKintoShokyaku.ResumeLayout(False)
        CType(Me.shtKintoShokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
