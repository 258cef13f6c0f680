Partial Class frmHtsChihoBasic
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    '''<remarks>デザイナーを使用して変更できます。
    '''コード エディターを使って変更しないでください。</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShunyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShotokuGaikokuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.chkKampuKinyuOutputKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.gpbShoriJiko = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlShinkokuKisoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optShinkokuKisoKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShinkokuKisoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShinkokuKisoKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShinkokuKisoKbn3 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShinkokuKisoKbn4 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.txtShinkokuKisoDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.lblShinkokuKisoDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShinkokuKisoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKazeiStandardSpecialKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKazeiStandardKampuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblHojinShotokuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuSashihikiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToukiKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuGaikokuHojinZeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToshiModoshiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToshiKuriireGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKasanShotokuZeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShotokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKampuKinyuKozaNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtTokiKakuteiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinShotokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiStandardZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiStandardShitohitokuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShotokuKasanShotokuZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.btnHoujinInyou = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.txtShotokuToukiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShotokuToshiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShotokuToshiModoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.gpbKokugaiKanrenshaKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKokugaiKanrenshaKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optKokugaiKanrenshaKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optKokugaiKanrenshaKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbChoshuYuyoTekiyoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblChoshuYuyoTekiyoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optChoshuYuyoTekiyoKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optChoshuYuyoTekiyoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbYokukiChukanShinkokuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblYokukiChukanShinkokuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optYokukiChukanShinkokuKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optYokukiChukanShinkokuKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbShikokuKigenEnchouShobun = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.gpbShinkokuEnchoHojinKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblShinkokuEnchoHojinKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optShinkokuEnchoHojinKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShinkokuEnchoHojinKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbShinkokuEnchoJigyoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblShinkokuEnchoJigyoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optShinkokuEnchoJigyoKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShinkokuEnchoJigyoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.txtKampuKinyuYokinName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKampuKinyuKozaNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyuYokinName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuShitenName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKampuKinyuShitenName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuBankName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKampuKinyuBankName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKanpusakiKinyuKikan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKazeiStandardHojinSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiStandardHojinSashihikiTotalNo8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardKampuKojoGakuNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardSpecialKojoGakuNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardHojinSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardKampuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardSpecialKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardShitohitokuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiStandardZeigakuNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHoujinzeigakuNoKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiKakuteiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShunyuGakuNo43 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShunyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinShotokuGakuNo71 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinShotokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShotokuSashihikiTotalNo70 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToukiKojoGakuNo69 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuGaikokuHojinZeiNo68 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToshiModoshiGakuNo67 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToshiKuriireGakuNo66 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKasanShotokuZeiNo65 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShotokuSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToukiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuGaikokuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToshiModoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuToshiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGenzan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKasan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKingakuNoKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKasanShotokuZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShotokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShotokuSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShotokuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuGakuNo64 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.PnlTitle = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtShotokuGaikokuHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKampuKinyuOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShoriJiko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShoriJiko.SuspendLayout()
        Me.pnlShinkokuKisoKbn.SuspendLayout()
        CType(Me.txtKazeiStandardSpecialKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardKampuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKakuteiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinShotokuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardShitohitokuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKasanShotokuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuToukiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuToshiKuriireGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuToshiModoshiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKokugaiKanrenshaKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKokugaiKanrenshaKbn.SuspendLayout()
        CType(Me.gpbChoshuYuyoTekiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChoshuYuyoTekiyoKbn.SuspendLayout()
        CType(Me.gpbYokukiChukanShinkokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYokukiChukanShinkokuKbn.SuspendLayout()
        CType(Me.gpbShikokuKigenEnchouShobun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShikokuKigenEnchouShobun.SuspendLayout()
        CType(Me.gpbShinkokuEnchoHojinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokuEnchoHojinKbn.SuspendLayout()
        CType(Me.gpbShinkokuEnchoJigyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokuEnchoJigyoKbn.SuspendLayout()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardHojinSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 1
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance50.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance50
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 2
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
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(128, 21)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "地方税基本情報"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.JalnorexLine23)
        Me.pnlBase.Controls.Add(Me.lblShunyuGakuNo)
        Me.pnlBase.Controls.Add(Me.txtShotokuGaikokuHojinZei)
        Me.pnlBase.Controls.Add(Me.chkKampuKinyuOutputKbn)
        Me.pnlBase.Controls.Add(Me.gpbShoriJiko)
        Me.pnlBase.Controls.Add(Me.txtKazeiStandardSpecialKojoGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine13)
        Me.pnlBase.Controls.Add(Me.JalnorexLine14)
        Me.pnlBase.Controls.Add(Me.txtKazeiStandardKampuKojoGaku)
        Me.pnlBase.Controls.Add(Me.lblHojinShotokuGakuNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuSashihikiTotalNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuToukiKojoGakuNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuGaikokuHojinZeiNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuToshiModoshiGakuNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuToshiKuriireGakuNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuKasanShotokuZeiNo)
        Me.pnlBase.Controls.Add(Me.txtShotokuGaku)
        Me.pnlBase.Controls.Add(Me.txtKampuKinyuKozaNumber)
        Me.pnlBase.Controls.Add(Me.txtTokiKakuteiGaku)
        Me.pnlBase.Controls.Add(Me.txtHojinShotokuGaku)
        Me.pnlBase.Controls.Add(Me.txtKazeiStandardZeigaku)
        Me.pnlBase.Controls.Add(Me.txtKazeiStandardShitohitokuZeigaku)
        Me.pnlBase.Controls.Add(Me.txtShotokuKasanShotokuZei)
        Me.pnlBase.Controls.Add(Me.btnHoujinInyou)
        Me.pnlBase.Controls.Add(Me.txtShotokuToukiKojoGaku)
        Me.pnlBase.Controls.Add(Me.txtShotokuToshiKuriireGaku)
        Me.pnlBase.Controls.Add(Me.txtShotokuToshiModoshiGaku)
        Me.pnlBase.Controls.Add(Me.txtShunyuGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine5)
        Me.pnlBase.Controls.Add(Me.gpbKokugaiKanrenshaKbn)
        Me.pnlBase.Controls.Add(Me.gpbChoshuYuyoTekiyoKbn)
        Me.pnlBase.Controls.Add(Me.gpbYokukiChukanShinkokuKbn)
        Me.pnlBase.Controls.Add(Me.gpbShikokuKigenEnchouShobun)
        Me.pnlBase.Controls.Add(Me.txtKampuKinyuYokinName)
        Me.pnlBase.Controls.Add(Me.lblKampuKinyuKozaNumber)
        Me.pnlBase.Controls.Add(Me.lblKampuKinyuYokinName)
        Me.pnlBase.Controls.Add(Me.txtKampuKinyuShitenName)
        Me.pnlBase.Controls.Add(Me.lblKampuKinyuShitenName)
        Me.pnlBase.Controls.Add(Me.txtKampuKinyuBankName)
        Me.pnlBase.Controls.Add(Me.lblKampuKinyuBankName)
        Me.pnlBase.Controls.Add(Me.JalnorexLine19)
        Me.pnlBase.Controls.Add(Me.lblKanpusakiKinyuKikan)
        Me.pnlBase.Controls.Add(Me.JalnorexLine48)
        Me.pnlBase.Controls.Add(Me.txtKazeiStandardHojinSashihikiTotal)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardHojinSashihikiTotalNo8)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardKampuKojoGakuNo4)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardSpecialKojoGakuNo2)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardHojinSashihikiTotal)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardKampuKojoGaku)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardSpecialKojoGaku)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardZeigaku)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardShitohitokuZeigaku)
        Me.pnlBase.Controls.Add(Me.lblKazeiStandardZeigakuNo1)
        Me.pnlBase.Controls.Add(Me.JalnorexLine9)
        Me.pnlBase.Controls.Add(Me.JalnorexLine8)
        Me.pnlBase.Controls.Add(Me.JalnorexLine7)
        Me.pnlBase.Controls.Add(Me.JalnorexLine6)
        Me.pnlBase.Controls.Add(Me.lblHoujinzeigakuNoKeisan)
        Me.pnlBase.Controls.Add(Me.JalnorexLine46)
        Me.pnlBase.Controls.Add(Me.lblTokiKakuteiGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine22)
        Me.pnlBase.Controls.Add(Me.JalnorexLine24)
        Me.pnlBase.Controls.Add(Me.lblShunyuGakuNo43)
        Me.pnlBase.Controls.Add(Me.lblShunyuGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine27)
        Me.pnlBase.Controls.Add(Me.lblHojinShotokuGakuNo71)
        Me.pnlBase.Controls.Add(Me.JalnorexLine28)
        Me.pnlBase.Controls.Add(Me.JalnorexLine29)
        Me.pnlBase.Controls.Add(Me.lblHojinShotokuGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine30)
        Me.pnlBase.Controls.Add(Me.lblShotokuSashihikiTotalNo70)
        Me.pnlBase.Controls.Add(Me.lblShotokuToukiKojoGakuNo69)
        Me.pnlBase.Controls.Add(Me.lblShotokuGaikokuHojinZeiNo68)
        Me.pnlBase.Controls.Add(Me.lblShotokuToshiModoshiGakuNo67)
        Me.pnlBase.Controls.Add(Me.lblShotokuToshiKuriireGakuNo66)
        Me.pnlBase.Controls.Add(Me.lblShotokuKasanShotokuZeiNo65)
        Me.pnlBase.Controls.Add(Me.JalnorexLine31)
        Me.pnlBase.Controls.Add(Me.lblShotokuSashihikiTotal)
        Me.pnlBase.Controls.Add(Me.lblShotokuToukiKojoGaku)
        Me.pnlBase.Controls.Add(Me.lblShotokuGaikokuHojinZei)
        Me.pnlBase.Controls.Add(Me.lblShotokuToshiModoshiGaku)
        Me.pnlBase.Controls.Add(Me.lblShotokuToshiKuriireGaku)
        Me.pnlBase.Controls.Add(Me.lblGenzan)
        Me.pnlBase.Controls.Add(Me.lblKasan)
        Me.pnlBase.Controls.Add(Me.lblShotokuKingakuNoKeisan)
        Me.pnlBase.Controls.Add(Me.lblShotokuKasanShotokuZei)
        Me.pnlBase.Controls.Add(Me.JalnorexLine32)
        Me.pnlBase.Controls.Add(Me.JalnorexLine33)
        Me.pnlBase.Controls.Add(Me.JalnorexLine34)
        Me.pnlBase.Controls.Add(Me.JalnorexLine35)
        Me.pnlBase.Controls.Add(Me.JalnorexLine36)
        Me.pnlBase.Controls.Add(Me.JalnorexLine37)
        Me.pnlBase.Controls.Add(Me.JalnorexLine38)
        Me.pnlBase.Controls.Add(Me.JalnorexLine39)
        Me.pnlBase.Controls.Add(Me.JalnorexLine40)
        Me.pnlBase.Controls.Add(Me.lblShotokuGaku)
        Me.pnlBase.Controls.Add(Me.txtShotokuSashihikiTotal)
        Me.pnlBase.Controls.Add(Me.lblShotokuGakuNo)
        Me.pnlBase.Controls.Add(Me.lblShotokuGakuNo64)
        Me.pnlBase.Controls.Add(Me.JalnorexLine42)
        Me.pnlBase.Controls.Add(Me.JalnorexLine45)
        Me.pnlBase.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBase.Location = New System.Drawing.Point(4, 30)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(845, 480)
        Me.pnlBase.TabIndex = 0
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ControlLine
        Me.JalnorexLine23.Location = New System.Drawing.Point(274, 250)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine23.TabIndex = 1238
        Me.JalnorexLine23.TabStop = False
        '
        'lblShunyuGakuNo
        '
        appearance69.TextHAlignAsString = "Center"
        appearance69.TextVAlignAsString = "Middle"
        Me.lblShunyuGakuNo.Appearance = appearance69
        Me.lblShunyuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuGakuNo.Location = New System.Drawing.Point(245, 253)
        Me.lblShunyuGakuNo.Name = "lblShunyuGakuNo"
        Me.lblShunyuGakuNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShunyuGakuNo.TabIndex = 1310
        Me.lblShunyuGakuNo.Text = "38"
        '
        'txtShotokuGaikokuHojinZei
        '
        Me.txtShotokuGaikokuHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuGaikokuHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuGaikokuHojinZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuGaikokuHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuGaikokuHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaikokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaikokuHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuGaikokuHojinZei.Location = New System.Drawing.Point(278, 112)
        Me.txtShotokuGaikokuHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaikokuHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaikokuHojinZei.Name = "txtShotokuGaikokuHojinZei"
        Me.txtShotokuGaikokuHojinZei.ReadOnly = True
        Me.txtShotokuGaikokuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuGaikokuHojinZei.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuGaikokuHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaikokuHojinZei.TabIndex = 4
        Me.txtShotokuGaikokuHojinZei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShotokuGaikokuHojinZei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuGaikokuHojinZei.Value = Nothing
        '
        'chkKampuKinyuOutputKbn
        '
        Me.chkKampuKinyuOutputKbn.Location = New System.Drawing.Point(566, 454)
        Me.chkKampuKinyuOutputKbn.Name = "chkKampuKinyuOutputKbn"
        Me.chkKampuKinyuOutputKbn.Size = New System.Drawing.Size(256, 20)
        Me.chkKampuKinyuOutputKbn.TabIndex = 29
        Me.chkKampuKinyuOutputKbn.Text = "還付金額がなくても還付先金融機関を出力"
        '
        'gpbShoriJiko
        '
        Me.gpbShoriJiko.Controls.Add(Me.pnlShinkokuKisoKbn)
        Me.gpbShoriJiko.Controls.Add(Me.txtShinkokuKisoDate)
        Me.gpbShoriJiko.Controls.Add(Me.lblShinkokuKisoDate)
        Me.gpbShoriJiko.Controls.Add(Me.lblShinkokuKisoKbn)
        Me.gpbShoriJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance53.ForeColor = System.Drawing.Color.Blue
        Me.gpbShoriJiko.HeaderAppearance = appearance53
        Me.gpbShoriJiko.Location = New System.Drawing.Point(4, 480)
        Me.gpbShoriJiko.Name = "gpbShoriJiko"
        Me.gpbShoriJiko.Size = New System.Drawing.Size(772, 56)
        Me.gpbShoriJiko.TabIndex = 30
        Me.gpbShoriJiko.Text = "処理事項"
        '
        'pnlShinkokuKisoKbn
        '
        Me.pnlShinkokuKisoKbn.Controls.Add(Me.optShinkokuKisoKbn0)
        Me.pnlShinkokuKisoKbn.Controls.Add(Me.optShinkokuKisoKbn1)
        Me.pnlShinkokuKisoKbn.Controls.Add(Me.optShinkokuKisoKbn2)
        Me.pnlShinkokuKisoKbn.Controls.Add(Me.optShinkokuKisoKbn3)
        Me.pnlShinkokuKisoKbn.Controls.Add(Me.optShinkokuKisoKbn4)
        Me.pnlShinkokuKisoKbn.Location = New System.Drawing.Point(335, 20)
        Me.pnlShinkokuKisoKbn.Name = "pnlShinkokuKisoKbn"
        Me.pnlShinkokuKisoKbn.Size = New System.Drawing.Size(370, 25)
        Me.pnlShinkokuKisoKbn.TabIndex = 2
        '
        'optShinkokuKisoKbn0
        '
        Me.optShinkokuKisoKbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optShinkokuKisoKbn0.Checked = True
        Me.optShinkokuKisoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokuKisoKbn0.Location = New System.Drawing.Point(5, 6)
        Me.optShinkokuKisoKbn0.Name = "optShinkokuKisoKbn0"
        Me.optShinkokuKisoKbn0.Size = New System.Drawing.Size(80, 19)
        Me.optShinkokuKisoKbn0.TabIndex = 1
        Me.optShinkokuKisoKbn0.TabStop = True
        Me.optShinkokuKisoKbn0.Text = "該当なし"
        Me.optShinkokuKisoKbn0.UseVisualStyleBackColor = False
        '
        'optShinkokuKisoKbn1
        '
        Me.optShinkokuKisoKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optShinkokuKisoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokuKisoKbn1.Location = New System.Drawing.Point(90, 6)
        Me.optShinkokuKisoKbn1.Name = "optShinkokuKisoKbn1"
        Me.optShinkokuKisoKbn1.Size = New System.Drawing.Size(85, 19)
        Me.optShinkokuKisoKbn1.TabIndex = 2
        Me.optShinkokuKisoKbn1.Text = "修正申告"
        Me.optShinkokuKisoKbn1.UseVisualStyleBackColor = False
        '
        'optShinkokuKisoKbn2
        '
        Me.optShinkokuKisoKbn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optShinkokuKisoKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokuKisoKbn2.Location = New System.Drawing.Point(180, 6)
        Me.optShinkokuKisoKbn2.Name = "optShinkokuKisoKbn2"
        Me.optShinkokuKisoKbn2.Size = New System.Drawing.Size(55, 19)
        Me.optShinkokuKisoKbn2.TabIndex = 3
        Me.optShinkokuKisoKbn2.Text = "更正"
        Me.optShinkokuKisoKbn2.UseVisualStyleBackColor = False
        '
        'optShinkokuKisoKbn3
        '
        Me.optShinkokuKisoKbn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optShinkokuKisoKbn3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokuKisoKbn3.Location = New System.Drawing.Point(240, 6)
        Me.optShinkokuKisoKbn3.Name = "optShinkokuKisoKbn3"
        Me.optShinkokuKisoKbn3.Size = New System.Drawing.Size(55, 19)
        Me.optShinkokuKisoKbn3.TabIndex = 4
        Me.optShinkokuKisoKbn3.Text = "決定"
        Me.optShinkokuKisoKbn3.UseVisualStyleBackColor = False
        '
        'optShinkokuKisoKbn4
        '
        Me.optShinkokuKisoKbn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.optShinkokuKisoKbn4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokuKisoKbn4.Location = New System.Drawing.Point(300, 6)
        Me.optShinkokuKisoKbn4.Name = "optShinkokuKisoKbn4"
        Me.optShinkokuKisoKbn4.Size = New System.Drawing.Size(70, 19)
        Me.optShinkokuKisoKbn4.TabIndex = 5
        Me.optShinkokuKisoKbn4.Text = "再更正"
        Me.optShinkokuKisoKbn4.UseVisualStyleBackColor = False
        '
        'txtShinkokuKisoDate
        '
        Me.txtShinkokuKisoDate.ButtonWidth = 10
        Me.txtShinkokuKisoDate.Day = 0
        Me.txtShinkokuKisoDate.DefaultValue = New Date(CType(0, Long))
        Me.txtShinkokuKisoDate.Era = "令和"
        Me.txtShinkokuKisoDate.EraNumber = 5
        Me.txtShinkokuKisoDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtShinkokuKisoDate.EraSetting = True
        Me.txtShinkokuKisoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDate.Location = New System.Drawing.Point(200, 23)
        Me.txtShinkokuKisoDate.Month = 0
        Me.txtShinkokuKisoDate.Name = "txtShinkokuKisoDate"
        Me.txtShinkokuKisoDate.Size = New System.Drawing.Size(130, 24)
        Me.txtShinkokuKisoDate.SpaceDay = True
        Me.txtShinkokuKisoDate.TabIndex = 1
        Me.txtShinkokuKisoDate.Value = New Date(CType(0, Long))
        Me.txtShinkokuKisoDate.Year = 0
        '
        'lblShinkokuKisoDate
        '
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDate.Appearance = appearance63
        Me.lblShinkokuKisoDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblShinkokuKisoDate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDate.Location = New System.Drawing.Point(20, 26)
        Me.lblShinkokuKisoDate.Name = "lblShinkokuKisoDate"
        Me.lblShinkokuKisoDate.Size = New System.Drawing.Size(180, 19)
        Me.lblShinkokuKisoDate.TabIndex = 2
        Me.lblShinkokuKisoDate.Text = "この申告の基礎　法人税の"
        '
        'lblShinkokuKisoKbn
        '
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoKbn.Appearance = appearance64
        Me.lblShinkokuKisoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblShinkokuKisoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoKbn.Location = New System.Drawing.Point(710, 26)
        Me.lblShinkokuKisoKbn.Name = "lblShinkokuKisoKbn"
        Me.lblShinkokuKisoKbn.Size = New System.Drawing.Size(45, 19)
        Me.lblShinkokuKisoKbn.TabIndex = 0
        Me.lblShinkokuKisoKbn.Text = "による"
        '
        'txtKazeiStandardSpecialKojoGaku
        '
        Me.txtKazeiStandardSpecialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiStandardSpecialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardSpecialKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiStandardSpecialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardSpecialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardSpecialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardSpecialKojoGaku.Location = New System.Drawing.Point(695, 62)
        Me.txtKazeiStandardSpecialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardSpecialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardSpecialKojoGaku.Name = "txtKazeiStandardSpecialKojoGaku"
        Me.txtKazeiStandardSpecialKojoGaku.ReadOnly = True
        Me.txtKazeiStandardSpecialKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiStandardSpecialKojoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtKazeiStandardSpecialKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardSpecialKojoGaku.TabIndex = 12
        Me.txtKazeiStandardSpecialKojoGaku.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ControlLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(661, 7)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine13.TabIndex = 94
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ControlLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(691, 7)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine14.TabIndex = 95
        Me.JalnorexLine14.TabStop = False
        '
        'txtKazeiStandardKampuKojoGaku
        '
        Me.txtKazeiStandardKampuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
