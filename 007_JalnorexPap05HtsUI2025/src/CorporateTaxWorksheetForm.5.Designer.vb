Partial Class frmHtsB03x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        ' メモ: この手順は Windows フォーム デザイナで必要です。
        ' Windows フォーム デザイナを使用して変更できます。  
        ' コード エディタを使用して変更しないでください。
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiRyuhoKinOkuUnderGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKin3000UnderGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine()
        Me.lblKazeiRyuhoKin3000UnderGaku5 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinOkuUnderGaku5 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinOkuOverGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinTotal3 = New Framework.UI.JalnorexLabel()
        Me.lblEn4 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZeiTotal3 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKin3000UnderGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKin3000UnderGaku3 = New Framework.UI.JalnorexLabel()
        Me.linHaifun3 = New Framework.UI.JalnorexLine()
        Me.lblEn5 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinOkuUnderGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinOkuUnderGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinOkuUnderGaku4 = New Framework.UI.JalnorexLabel()
        Me.linHaifun4 = New Framework.UI.JalnorexLine()
        Me.lblKazeiRyuhoKinOkuOverGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinTotal1 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKinTotal2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1 = New Framework.UI.JalnorexLabel()
        Me.txtKazeiRyuhoZei3000UnderRate = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoZeiOkuUnderRate = New Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1 = New Framework.UI.JalnorexLabel()
        Me.txtKazeiRyuhoZeiOkuOverRate = New Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiRyuhoZeiTotal1 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoZeiTotal2 = New Framework.UI.JalnorexLabel()
        Me.txtKazeiRyuhoKin3000UnderGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoKinOkuUnderGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoKinOkuOverGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoKinTotal = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoZei3000UnderPercentGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoZeiTotal = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine()
        Me.lblKazeiRyuhoKinOkuOverGaku1 = New Framework.UI.JalnorexLabel()
        Me.txtKazeiRyuhoKin3000UnderGakuTuki = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine()
        Me.lblKazeiRyuhoKingaku = New Framework.UI.JalnorexLabel()
        Me.lblZeigaku = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine()
        Me.lblKazeiRyuhoKin3000UnderGaku4 = New Framework.UI.JalnorexLabel()
        Me.lblsubTitle3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine()
        Me.lblsubTitle1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine()
        Me.lblToukiRyuhoShotokuKin3 = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoZenkiHaito3 = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoKeisan = New Framework.UI.JalnorexLabel()
        Me.lblToukiRyuhoKin3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine()
        Me.lblTokiRyuhoTokiHaito2 = New Framework.UI.JalnorexLabel()
        Me.lblToukiHojinZei5 = New Framework.UI.JalnorexLabel()
        Me.lblToukiRyuhoKin2 = New Framework.UI.JalnorexLabel()
        Me.txtToukiRyuhoKin = New Framework.UI.JalnorexNumericEditor()
        Me.lblToukiHojinZei1 = New Framework.UI.JalnorexLabel()
        Me.lblToukiRyuhoShotokuKin1 = New Framework.UI.JalnorexLabel()
        Me.lblToukiRyuhoShotokuKin2 = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoZenkiHaito1 = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoZenkiHaito2 = New Framework.UI.JalnorexLabel()
        Me.txtTokiRyuhoZenkiHaito = New Framework.UI.JalnorexNumericEditor()
        Me.lblTokiRyuhoTokiHaito1 = New Framework.UI.JalnorexLabel()
        Me.txtTokiRyuhoTokiHaito = New Framework.UI.JalnorexNumericEditor()
        Me.lblEn1 = New Framework.UI.JalnorexLabel()
        Me.lblUchiKakko1 = New Framework.UI.JalnorexLabel()
        Me.lblUchiKakko2 = New Framework.UI.JalnorexLabel()
        Me.txtToukiRyuhoShotokuKinUchi = New Framework.UI.JalnorexNumericEditor()
        Me.lblToukiRyuhoKin1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine()
        Me.txtToukiHojinZei = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblSashihikiTokiJuminzei3 = New Framework.UI.JalnorexLabel()
        Me.lblSashihikiTokiJuminzei1 = New Framework.UI.JalnorexLabel()
        Me.lblSashihikiTokiJuminzei2 = New Framework.UI.JalnorexLabel()
        Me.txtSashihikiTokiJuminzei = New Framework.UI.JalnorexNumericEditor()
        Me.pnlHtsB03x01 = New Framework.UI.JalnorexPanel()
        Me.txtToukiRyuhoShotokuKin = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblOtherHojinChoboGenzangaku3 = New Framework.UI.JalnorexLabel()
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2 = New Framework.UI.JalnorexLabel()
        Me.txtOtherHojinChoboGenzangaku = New Framework.UI.JalnorexNumericEditor()
        Me.lblOtherHojinChoboGenzangaku2 = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoTokiHaito3 = New Framework.UI.JalnorexLabel()
        Me.lblTokiRyuhoZenkiHaito4 = New Framework.UI.JalnorexLabel()
        Me.lblOtherHojinChoboGenzangaku1 = New Framework.UI.JalnorexLabel()
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine()
        Me.txtToukiJuminZeiRate2 = New Framework.UI.JalnorexNumericEditor()
        Me.lblToukiHojinZei2 = New Framework.UI.JalnorexLabel()
        Me.lblEn2 = New Framework.UI.JalnorexLabel()
        Me.txtSashihikiTokiJuminzei2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtJuminzeiKojoGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtChoseiChihoZeiKojoGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtTokuteiKifukinKojoGaku = New Framework.UI.JalnorexNumericEditor()
        Me.lblSashihikiTokiJuminzei2_2 = New Framework.UI.JalnorexLabel()
        Me.lblSashihikiTokiJuminzei2_1 = New Framework.UI.JalnorexLabel()
        Me.lblSashihikiTokiJuminzei2_3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine59 = New Framework.UI.JalnorexLine()
        Me.lblJuminzeiKojoGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblChoseiChihoZeiKojoGaku5 = New Framework.UI.JalnorexLabel()
        Me.lblTokuteiKifukinKojoGaku4 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine66 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine65 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Framework.UI.JalnorexLine()
        Me.lblChoseiChihoZeiKojoGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblTokuteiKifukinKojoGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblTokuteiKifukinKojoGaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine58 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Framework.UI.JalnorexLine()
        Me.lblTokuteiKifukin = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine54 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Framework.UI.JalnorexLine()
        Me.lblChushoKigyoTokiBasicHojinZei1 = New Framework.UI.JalnorexLabel()
        Me.lblToukiBasicHojinZei1 = New Framework.UI.JalnorexLabel()
        Me.txtChushoKigyoTokiBasicHojinZei = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblChushoKigyoTokiBasicHojinZei2 = New Framework.UI.JalnorexLabel()
        Me.txtToukiBasicHojinZei = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtToukiJuminZei = New Framework.UI.JalnorexNumericEditor()
        Me.txtToukiJuminZeiRate = New Framework.UI.JalnorexNumericEditor()
        Me.lblToukiJuminZeiRate = New Framework.UI.JalnorexLabel()
        Me.lblToukiJuminZei1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine()
        Me.lblToukiJuminZei2 = New Framework.UI.JalnorexLabel()
        Me.lblToukiBasicHojinZei2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Framework.UI.JalnorexLine()
        Me.lblToukiBasicHojinZei = New Framework.UI.JalnorexLabel()
        Me.lblJuminzeiKeisan = New Framework.UI.JalnorexLabel()
        Me.lblTokuteiKifukinKojoGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblChoseiChihoZeiKojoGaku4 = New Framework.UI.JalnorexLabel()
        Me.lblChoseiChihoZeiKojoGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblChoseiChihoZeiKojoGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblJuminzeiKojoGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblJuminzeiKojoGaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine()
        Me.lblKazeiRyuhoKin3 = New Framework.UI.JalnorexLabel()
        Me.lblRyuhoKojoGaku3 = New Framework.UI.JalnorexLabel()
        Me.txtRyuhoKojoGaku = New Framework.UI.JalnorexNumericEditor()
        Me.lblRyuhoKojoGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblRyuhoKojoGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKin2 = New Framework.UI.JalnorexLabel()
        Me.lblKazeiRyuhoKin1 = New Framework.UI.JalnorexLabel()
        Me.txtKazeiRyuhoKin = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine()
        Me.lblHojinzeiTotal3 = New Framework.UI.JalnorexLabel()
        Me.txtHojinzeiTotal = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.lblHojinzeiTotal2 = New Framework.UI.JalnorexLabel()
        Me.lblHojinzeiTotal1 = New Framework.UI.JalnorexLabel()
        Me.lblHojinzeiTotal4 = New Framework.UI.JalnorexLabel()
        Me.txtForeignShotokuZeiGaku = New Framework.UI.JalnorexNumericEditor()
        Me.lblForeignShotokuZeiGaku2 = New Framework.UI.JalnorexLabel()
        Me.lblForeignShotokuZeiGaku1 = New Framework.UI.JalnorexLabel()
        Me.lblForeignShotokuZeiGaku3 = New Framework.UI.JalnorexLabel()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.txtKazeiRyuhoZei3000UnderRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoZeiOkuUnderRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoZeiOkuOverRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKin3000UnderGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKinOkuUnderGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKinOkuOverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKinTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoZei3000UnderPercentGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoZeiOkuUnderPercentGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoZeiOkuOverPercentGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKin3000UnderGakuTuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKinOkuUnderGakuTuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiRyuhoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiRyuhoZenkiHaito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiRyuhoTokiHaito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiRyuhoShotokuKinUchi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiTokiJuminzei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHtsB03x01.SuspendLayout()
        CType(Me.txtToukiRyuhoShotokuKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherHojinChoboGenzangaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiJuminZeiRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiTokiJuminzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJuminzeiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiChihoZeiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiKifukinKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKigyoTokiBasicHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiBasicHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiJuminZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiJuminZeiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyuhoKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiRyuhoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForeignShotokuZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 34
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(512, 16)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "別表三(一)　特定同族会社の留保金額に対する税額の計算に関する明細書"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance68.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance68
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 3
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiRyuhoKinOkuUnderGaku3
        '
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinOkuUnderGaku3.Appearance = Appearance69
        Me.lblKazeiRyuhoKinOkuUnderGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuUnderGaku3.JustifyFull = True
        Me.lblKazeiRyuhoKinOkuUnderGaku3.Location = New System.Drawing.Point(3, 173)
        Me.lblKazeiRyuhoKinOkuUnderGaku3.Name = "lblKazeiRyuhoKinOkuUnderGaku3"
        Me.lblKazeiRyuhoKinOkuUnderGaku3.Size = New System.Drawing.Size(221, 16)
        Me.lblKazeiRyuhoKinOkuUnderGaku3.TabIndex = 384
        Me.lblKazeiRyuhoKinOkuUnderGaku3.Text = "×　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　-(1))" &
    "のいずれか少ない金額)"
        '
        'lblKazeiRyuhoKin3000UnderGaku2
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKin3000UnderGaku2.Appearance = Appearance40
        Me.lblKazeiRyuhoKin3000UnderGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKin3000UnderGaku2.JustifyFull = True
        Me.lblKazeiRyuhoKin3000UnderGaku2.JustifyPaddingLeft = 5
        Me.lblKazeiRyuhoKin3000UnderGaku2.JustifyPaddingRight = 5
        Me.lblKazeiRyuhoKin3000UnderGaku2.Location = New System.Drawing.Point(3, 88)
        Me.lblKazeiRyuhoKin3000UnderGaku2.Name = "lblKazeiRyuhoKin3000UnderGaku2"
        Me.lblKazeiRyuhoKin3000UnderGaku2.Size = New System.Drawing.Size(221, 18)
        Me.lblKazeiRyuhoKin3000UnderGaku2.TabIndex = 377
        Me.lblKazeiRyuhoKin3000UnderGaku2.Text = "((21)又は(3,000万円×　　　　　　　　　　　　　　　　　)のい"
        '
        'lblKazeiRyuhoZeiOkuUnderPercentGaku1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.Appearance = Appearance2
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.Location = New System.Drawing.Point(394, 152)
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.Name = "lblKazeiRyuhoZeiOkuUnderPercentGaku1"
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.Size = New System.Drawing.Size(255, 22)
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.TabIndex = 393
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1.Text = "　 (2)　の　　　　　　％　相　当　額"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 1105)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine40.TabIndex = 470
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 127)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine25.TabIndex = 453
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 61)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine24.TabIndex = 452
        Me.JalnorexLine24.TabStop = False
        '
        'lblKazeiRyuhoKin3000UnderGaku5
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKin3000UnderGaku5.Appearance = Appearance4
        Me.lblKazeiRyuhoKin3000UnderGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKin3000UnderGaku5.Location = New System.Drawing.Point(226, 84)
        Me.lblKazeiRyuhoKin3000UnderGaku5.Name = "lblKazeiRyuhoKin3000UnderGaku5"
        Me.lblKazeiRyuhoKin3000UnderGaku5.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoKin3000UnderGaku5.TabIndex = 339
        Me.lblKazeiRyuhoKin3000UnderGaku5.Text = "1"
        '
        'lblKazeiRyuhoKinOkuUnderGaku5
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinOkuUnderGaku5.Appearance = Appearance5
        Me.lblKazeiRyuhoKinOkuUnderGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuUnderGaku5.Location = New System.Drawing.Point(226, 152)
        Me.lblKazeiRyuhoKinOkuUnderGaku5.Name = "lblKazeiRyuhoKinOkuUnderGaku5"
        Me.lblKazeiRyuhoKinOkuUnderGaku5.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoKinOkuUnderGaku5.TabIndex = 344
        Me.lblKazeiRyuhoKinOkuUnderGaku5.Text = "2"
        '
        'lblKazeiRyuhoKinOkuOverGaku3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinOkuOverGaku3.Appearance = Appearance6
        Me.lblKazeiRyuhoKinOkuOverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuOverGaku3.Location = New System.Drawing.Point(226, 214)
        Me.lblKazeiRyuhoKinOkuOverGaku3.Name = "lblKazeiRyuhoKinOkuOverGaku3"
        Me.lblKazeiRyuhoKinOkuOverGaku3.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoKinOkuOverGaku3.TabIndex = 349
        Me.lblKazeiRyuhoKinOkuOverGaku3.Text = "3"
        '
        'lblKazeiRyuhoKinTotal3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinTotal3.Appearance = Appearance7
        Me.lblKazeiRyuhoKinTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinTotal3.Location = New System.Drawing.Point(226, 268)
        Me.lblKazeiRyuhoKinTotal3.Name = "lblKazeiRyuhoKinTotal3"
        Me.lblKazeiRyuhoKinTotal3.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoKinTotal3.TabIndex = 354
        Me.lblKazeiRyuhoKinTotal3.Text = "4"
        '
        'lblEn4
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblEn4.Appearance = Appearance8
        Me.lblEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4.Location = New System.Drawing.Point(375, 63)
        Me.lblEn4.Name = "lblEn4"
        Me.lblEn4.Size = New System.Drawing.Size(18, 16)
        Me.lblEn4.TabIndex = 355
        Me.lblEn4.Text = "円"
        '
        'lblKazeiRyuhoZei3000UnderPercentGaku2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.Appearance = Appearance9
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.Location = New System.Drawing.Point(650, 84)
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.Name = "lblKazeiRyuhoZei3000UnderPercentGaku2"
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.TabIndex = 359
        Me.lblKazeiRyuhoZei3000UnderPercentGaku2.Text = "5"
        '
        'lblKazeiRyuhoZeiOkuUnderPercentGaku2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.Appearance = Appearance10
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.Location = New System.Drawing.Point(650, 152)
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.Name = "lblKazeiRyuhoZeiOkuUnderPercentGaku2"
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.TabIndex = 364
        Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2.Text = "6"
        '
        'lblKazeiRyuhoZeiOkuOverPercentGaku2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.Appearance = Appearance11
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.Location = New System.Drawing.Point(650, 214)
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.Name = "lblKazeiRyuhoZeiOkuOverPercentGaku2"
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.TabIndex = 369
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku2.Text = "7"
        '
        'lblKazeiRyuhoZeiTotal3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZeiTotal3.Appearance = Appearance1
        Me.lblKazeiRyuhoZeiTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiTotal3.Location = New System.Drawing.Point(650, 268)
        Me.lblKazeiRyuhoZeiTotal3.Name = "lblKazeiRyuhoZeiTotal3"
        Me.lblKazeiRyuhoZeiTotal3.Size = New System.Drawing.Size(19, 22)
        Me.lblKazeiRyuhoZeiTotal3.TabIndex = 374
        Me.lblKazeiRyuhoZeiTotal3.Text = "8"
        '
        'lblKazeiRyuhoKin3000UnderGaku1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKin3000UnderGaku1.Appearance = Appearance18
        Me.lblKazeiRyuhoKin3000UnderGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKin3000UnderGaku1.JustifyFull = True
        Me.lblKazeiRyuhoKin3000UnderGaku1.JustifyPaddingLeft = 5
        Me.lblKazeiRyuhoKin3000UnderGaku1.JustifyPaddingRight = 5
        Me.lblKazeiRyuhoKin3000UnderGaku1.Location = New System.Drawing.Point(3, 64)
        Me.lblKazeiRyuhoKin3000UnderGaku1.Name = "lblKazeiRyuhoKin3000UnderGaku1"
        Me.lblKazeiRyuhoKin3000UnderGaku1.Size = New System.Drawing.Size(221, 18)
        Me.lblKazeiRyuhoKin3000UnderGaku1.TabIndex = 376
        Me.lblKazeiRyuhoKin3000UnderGaku1.Text = "年3,000万円相当額以下の金額"
        '
        'lblKazeiRyuhoKin3000UnderGaku3
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Top"
        Me.lblKazeiRyuhoKin3000UnderGaku3.Appearance = Appearance19
        Me.lblKazeiRyuhoKin3000UnderGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKin3000UnderGaku3.Location = New System.Drawing.Point(164, 101)
        Me.lblKazeiRyuhoKin3000UnderGaku3.Name = "lblKazeiRyuhoKin3000UnderGaku3"
        Me.lblKazeiRyuhoKin3000UnderGaku3.Size = New System.Drawing.Size(17, 10)
        Me.lblKazeiRyuhoKin3000UnderGaku3.TabIndex = 378
        Me.lblKazeiRyuhoKin3000UnderGaku3.Text = "12"
        '
        'linHaifun3
        '
        Me.linHaifun3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linHaifun3.Location = New System.Drawing.Point(164, 99)
        Me.linHaifun3.Name = "linHaifun3"
        Me.linHaifun3.Size = New System.Drawing.Size(18, 1)
        Me.linHaifun3.TabIndex = 379
        Me.linHaifun3.TabStop = False
        '
        'lblEn5
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblEn5.Appearance = Appearance17
        Me.lblEn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn5.Location = New System.Drawing.Point(800, 63)
        Me.lblEn5.Name = "lblEn5"
        Me.lblEn5.Size = New System.Drawing.Size(18, 16)
        Me.lblEn5.TabIndex = 381
        Me.lblEn5.Text = "円"
        '
        'lblKazeiRyuhoKinOkuUnderGaku1
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinOkuUnderGaku1.Appearance = Appearance31
        Me.lblKazeiRyuhoKinOkuUnderGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuUnderGaku1.JustifyFull = True
        Me.lblKazeiRyuhoKinOkuUnderGaku1.Location = New System.Drawing.Point(3, 132)
        Me.lblKazeiRyuhoKinOkuUnderGaku1.Name = "lblKazeiRyuhoKinOkuUnderGaku1"
        Me.lblKazeiRyuhoKinOkuUnderGaku1.Size = New System.Drawing.Size(221, 16)
        Me.lblKazeiRyuhoKinOkuUnderGaku1.TabIndex = 382
        Me.lblKazeiRyuhoKinOkuUnderGaku1.Text = "年3,000万円相当額を超え年1億円相当"
        '
        'lblKazeiRyuhoKinOkuUnderGaku2
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinOkuUnderGaku2.Appearance = Appearance33
        Me.lblKazeiRyuhoKinOkuUnderGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuUnderGaku2.JustifyFull = True
        Me.lblKazeiRyuhoKinOkuUnderGaku2.Location = New System.Drawing.Point(3, 148)
        Me.lblKazeiRyuhoKinOkuUnderGaku2.Name = "lblKazeiRyuhoKinOkuUnderGaku2"
        Me.lblKazeiRyuhoKinOkuUnderGaku2.Size = New System.Drawing.Size(221, 16)
        Me.lblKazeiRyuhoKinOkuUnderGaku2.TabIndex = 383
        Me.lblKazeiRyuhoKinOkuUnderGaku2.Text = "額以下の金額(((21)-(1))又は(1億円"
        '
        'lblKazeiRyuhoKinOkuUnderGaku4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinOkuUnderGaku4.Appearance = Appearance3
        Me.lblKazeiRyuhoKinOkuUnderGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuUnderGaku4.Location = New System.Drawing.Point(22, 183)
        Me.lblKazeiRyuhoKinOkuUnderGaku4.Name = "lblKazeiRyuhoKinOkuUnderGaku4"
        Me.lblKazeiRyuhoKinOkuUnderGaku4.Size = New System.Drawing.Size(17, 13)
        Me.lblKazeiRyuhoKinOkuUnderGaku4.TabIndex = 385
        Me.lblKazeiRyuhoKinOkuUnderGaku4.Text = "12"
        '
        'linHaifun4
        '
        Me.linHaifun4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linHaifun4.Location = New System.Drawing.Point(22, 181)
        Me.linHaifun4.Name = "linHaifun4"
        Me.linHaifun4.Size = New System.Drawing.Size(18, 1)
        Me.linHaifun4.TabIndex = 386
        Me.linHaifun4.TabStop = False
        '
        'lblKazeiRyuhoKinOkuOverGaku2
        '
        Appearance12.TextVAlignAsString = "Top"
        Me.lblKazeiRyuhoKinOkuOverGaku2.Appearance = Appearance12
        Me.lblKazeiRyuhoKinOkuOverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuOverGaku2.JustifyFull = True
        Me.lblKazeiRyuhoKinOkuOverGaku2.JustifyPaddingLeft = 50
        Me.lblKazeiRyuhoKinOkuOverGaku2.JustifyPaddingRight = 50
        Me.lblKazeiRyuhoKinOkuOverGaku2.Location = New System.Drawing.Point(3, 227)
        Me.lblKazeiRyuhoKinOkuOverGaku2.Name = "lblKazeiRyuhoKinOkuOverGaku2"
        Me.lblKazeiRyuhoKinOkuOverGaku2.Size = New System.Drawing.Size(221, 20)
        Me.lblKazeiRyuhoKinOkuOverGaku2.TabIndex = 388
        Me.lblKazeiRyuhoKinOkuOverGaku2.Text = "(21) - (1) - (2)"
        '
        'lblKazeiRyuhoKinTotal1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblKazeiRyuhoKinTotal1.Appearance = Appearance13
        Me.lblKazeiRyuhoKinTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinTotal1.JustifyPaddingLeft = 70
        Me.lblKazeiRyuhoKinTotal1.JustifyPaddingRight = 70
        Me.lblKazeiRyuhoKinTotal1.Location = New System.Drawing.Point(3, 255)
        Me.lblKazeiRyuhoKinTotal1.Name = "lblKazeiRyuhoKinTotal1"
        Me.lblKazeiRyuhoKinTotal1.Size = New System.Drawing.Size(221, 24)
        Me.lblKazeiRyuhoKinTotal1.TabIndex = 389
        Me.lblKazeiRyuhoKinTotal1.Text = "計　(21)"
        '
        'lblKazeiRyuhoKinTotal2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKinTotal2.Appearance = Appearance14
        Me.lblKazeiRyuhoKinTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinTotal2.JustifyFull = True
        Me.lblKazeiRyuhoKinTotal2.JustifyPaddingLeft = 50
        Me.lblKazeiRyuhoKinTotal2.JustifyPaddingRight = 50
        Me.lblKazeiRyuhoKinTotal2.Location = New System.Drawing.Point(3, 281)
        Me.lblKazeiRyuhoKinTotal2.Name = "lblKazeiRyuhoKinTotal2"
        Me.lblKazeiRyuhoKinTotal2.Size = New System.Drawing.Size(221, 20)
        Me.lblKazeiRyuhoKinTotal2.TabIndex = 390
        Me.lblKazeiRyuhoKinTotal2.Text = "(1) + (2) + (3)"
        '
        'lblKazeiRyuhoZei3000UnderPercentGaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.Appearance = Appearance15
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.Location = New System.Drawing.Point(394, 84)
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.Name = "lblKazeiRyuhoZei3000UnderPercentGaku1"
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.Size = New System.Drawing.Size(255, 22)
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.TabIndex = 391
        Me.lblKazeiRyuhoZei3000UnderPercentGaku1.Text = "　 (1)　の　　　　　　％　相　当　額"
        '
        'txtKazeiRyuhoZei3000UnderRate
        '
        Me.txtKazeiRyuhoZei3000UnderRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZei3000UnderRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearImmediately
        Me.txtKazeiRyuhoZei3000UnderRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZei3000UnderRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZei3000UnderRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZei3000UnderRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")

        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()

    End Sub

End Class
