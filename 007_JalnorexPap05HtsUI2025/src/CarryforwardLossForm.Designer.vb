Partial Class frmHtsC06x11
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容を、コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlSonkinSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTokiKojoGakuGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiKojoGakuGedanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGakuGedan2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGakuGedan1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiKojoGakuJodanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiKojoGakuJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiKojoGakuJodan2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuBefore5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShotokuKojogoGakuBefore3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShotokuKojogoGakuBefore2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuBefore1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuBefore4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuBefore6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuAfter5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShotokuKojogoGakuAfter3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShotokuKojogoGakuAfter2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShizaiTeikyoOtherGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuAfter1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShotokuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShotokuKojogoGakuAfter = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMeisaiKessonJogaiGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSashihikKessonYokukiKurikoshiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKessonJogaiGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChoseimaeKessonYokukiKurikoshiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMeisaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiJigyoNendoDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMeisaiKessonJogaiGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKessonkinYokukiChosei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKessonYokukiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKurikoshiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShotokuKojogoGakuBefore = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChoseimaeKessonYokukiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiKojoGakuJodan1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKessonYokukiKurikoshiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuBeforeNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuAfterNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKessonJogaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblChoseimaeKessonYokukiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShizaiTeikyoOtherGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtRiekiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblRiekiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShizaiTeikyoOtherGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShizaiTeikyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSaimuMenjoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShizaiTeikyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShizaiTeikyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaimuMenjoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaimuMenjoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaimuMenjoRiekiUchiwake = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShihonTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShihonTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSashihikiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurikoshiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSashihikiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSashihikiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKessonKingakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKurikoshiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinus = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdKessonkinYokukiChosei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKessonkinYokukiChosei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblShotokuKojogoGakuAfter4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKojogoGakuAfter6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurikoshiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.YenLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMinjiSaisei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optKaisan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optMinjiSaisei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.BusinessFormatKindLabel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.BusinessFormatKindCombo = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.pnlSonkinSannyu.SuspendLayout()
        CType(Me.txtTokiKojoGakuGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGakuJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKojogoGakuAfter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJogaiGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKojogoGakuBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJogaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKessonkinYokukiChosei.SuspendLayout()
        CType(Me.shtKessonkinYokukiChosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMinjiSaisei.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.BusinessFormatKindCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.btnAffirmation.TabIndex = 3
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(600, 32)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "第六号様式別表十一　民事再生等評価換えが行われる場合以外の再生等欠損金額等及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　" & "　　　　　" & "解散の場合の欠損金額等の控除明細書"
        '
        'pnlSonkinSannyu
        '
        Me.pnlSonkinSannyu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSonkinSannyu.AutoScroll = True
        Me.pnlSonkinSannyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine15)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtTokiKojoGakuGedan)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine8)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuGedanNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuGedan2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuGedan1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine17)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine39)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuJodanNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtTokiKojoGakuJodan)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuJodan2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBefore5)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBefore3)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBefore2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBefore1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBefore4)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBefore6)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfter5)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfter3)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfter2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoOtherGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfter1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine16)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKingaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShotokuKojogoGakuAfter)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku6)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine19)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtSashihikKessonYokukiKurikoshiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKessonJogaiGakuTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtChoseimaeKessonYokukiKurikoshiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiJigyoNendoDate)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiSashihikKessonYokukiKurikoshi2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiSashihikKessonYokukiKurikoshi1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine14)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku5)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku4)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku3)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine13)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine12)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine11)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine10)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonkinYokukiChosei)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonJogaiGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblChoseimaeKessonYokukiKurikoshi2)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKurikoshiKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShotokuKojogoGakuBefore)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtChoseimaeKessonYokukiKurikoshi)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuJodan1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonJogaiGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblChoseimaeKessonYokukiKurikoshiNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuBeforeNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfterNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKessonJogaiGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblChoseimaeKessonYokukiKurikoshi1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonJogaiGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine9)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoOtherGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtRiekiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblRiekiTotalNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblRiekiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShizaiTeikyoOtherGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoOtherGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShizaiTeikyoGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtSaimuMenjoGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblYen1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSaimuMenjoGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSaimuMenjoGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSaimuMenjoRiekiUchiwake)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine7)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine6)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine5)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine4)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine3)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine2)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShihonTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotal2)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine47)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine56)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine25)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSashihikiKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotalNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKurikoshiKessonGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtSashihikiKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSashihikiKessonGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine49)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonKingakuKeisan)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine52)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKurikoshiKessonGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotal1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMinus)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine45)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine41)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine42)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine1)
        Me.pnlSonkinSannyu.Controls.Add(Me.dgdKessonkinYokukiChosei)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfter4)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuKojogoGakuAfter6)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine18)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiSashihikKessonYokukiKurikoshiNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKurikoshiKessonGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.YenLabel2)
        Me.pnlSonkinSannyu.Location = New System.Drawing.Point(4, 88)
        Me.pnlSonkinSannyu.Name = "pnlSonkinSannyu"
        Me.pnlSonkinSannyu.Size = New System.Drawing.Size(817, 424)
        Me.pnlSonkinSannyu.TabIndex = 2
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(442, 2)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 192)
        Me.JalnorexLine15.TabIndex = 1438
        Me.JalnorexLine15.TabStop = False
        '
        'txtTokiKojoGakuGedan
        '
        Me.txtTokiKojoGakuGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGakuGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGakuGedan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGakuGedan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGakuGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGakuGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGakuGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGakuGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGakuGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGakuGedan.Location = New System.Drawing.Point(655, 160)
        Me.txtTokiKojoGakuGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGakuGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGakuGedan.Name = "txtTokiKojoGakuGedan"
        Me.txtTokiKojoGakuGedan.ReadOnly = True
        Me.txtTokiKojoGakuGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGakuGedan.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiKojoGakuGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGakuGedan.TabIndex = 11
        Me.txtTokiKojoGakuGedan.TabStop = False
        Me.txtTokiKojoGakuGedan.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(648, 2)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 288)
        Me.JalnorexLine8.TabIndex = 1383
        Me.JalnorexLine8.TabStop = False
        '
        'lblTokiKojoGakuGedanNo
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuGedanNo.Appearance = Appearance58
        Me.lblTokiKojoGakuGedanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuGedanNo.Location = New System.Drawing.Point(630, 153)
        Me.lblTokiKojoGakuGedanNo.Name = "lblTokiKojoGakuGedanNo"
        Me.lblTokiKojoGakuGedanNo.Size = New System.Drawing.Size(18, 34)
        Me.lblTokiKojoGakuGedanNo.TabIndex = 2078
        Me.lblTokiKojoGakuGedanNo.Text = "⑫"
        '
        'lblTokiKojoGakuGedan2
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuGedan2.Appearance = Appearance59
        Me.lblTokiKojoGakuGedan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuGedan2.Location = New System.Drawing.Point(444, 172)
        Me.lblTokiKojoGakuGedan2.Name = "lblTokiKojoGakuGedan2"
        Me.lblTokiKojoGakuGedan2.Size = New System.Drawing.Size(71, 16)
        Me.lblTokiKojoGakuGedan2.TabIndex = 2077
        Me.lblTokiKojoGakuGedan2.Text = "少ない金額"
        '
        'lblTokiKojoGakuGedan1
        '
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuGedan1.Appearance = Appearance102
        Me.lblTokiKojoGakuGedan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuGedan1.Location = New System.Drawing.Point(444, 154)
        Me.lblTokiKojoGakuGedan1.Name = "lblTokiKojoGakuGedan1"
        Me.lblTokiKojoGakuGedan1.Size = New System.Drawing.Size(171, 16)
        Me.lblTokiKojoGakuGedan1.TabIndex = 2076
        Me.lblTokiKojoGakuGedan1.Text = "④、⑤-⑥又は⑩のうち最も"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(442, 146)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(355, 1)
        Me.JalnorexLine17.TabIndex = 2075
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(265, 2)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine39.TabIndex = 1356
        Me.JalnorexLine39.TabStop = False
        '
        'lblTokiKojoGakuJodanNo
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuJodanNo.Appearance = Appearance100
        Me.lblTokiKojoGakuJodanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuJodanNo.Location = New System.Drawing.Point(630, 105)
        Me.lblTokiKojoGakuJodanNo.Name = "lblTokiKojoGakuJodanNo"
        Me.lblTokiKojoGakuJodanNo.Size = New System.Drawing.Size(18, 34)
        Me.lblTokiKojoGakuJodanNo.TabIndex = 2074
        Me.lblTokiKojoGakuJodanNo.Text = "⑪"
        '
        'txtTokiKojoGakuJodan
        '
        Me.txtTokiKojoGakuJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGakuJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGakuJodan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGakuJodan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGakuJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGakuJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGakuJodan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGakuJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGakuJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGakuJodan.Location = New System.Drawing.Point(655, 112)
        Me.txtTokiKojoGakuJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGakuJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGakuJodan.Name = "txtTokiKojoGakuJodan"
        Me.txtTokiKojoGakuJodan.ReadOnly = True
        Me.txtTokiKojoGakuJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGakuJodan.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiKojoGakuJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGakuJodan.TabIndex = 10
        Me.txtTokiKojoGakuJodan.TabStop = False
        Me.txtTokiKojoGakuJodan.Value = Nothing
        '
        'lblTokiKojoGakuJodan2
        '
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuJodan2.Appearance = Appearance101
        Me.lblTokiKojoGakuJodan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuJodan2.Location = New System.Drawing.Point(444, 124)
        Me.lblTokiKojoGakuJodan2.Name = "lblTokiKojoGakuJodan2"
        Me.lblTokiKojoGakuJodan2.Size = New System.Drawing.Size(50, 16)
        Me.lblTokiKojoGakuJodan2.TabIndex = 2072
        Me.lblTokiKojoGakuJodan2.Text = "い金額"
        '
        'lblTokiKojoGaku
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku.Appearance = Appearance56
        Me.lblTokiKojoGaku.Location = New System.Drawing.Point(416, 104)
        Me.lblTokiKojoGaku.Name = "lblTokiKojoGaku"
        Me.lblTokiKojoGaku.Size = New System.Drawing.Size(26, 85)
        Me.lblTokiKojoGaku.TabIndex = 2071
        Me.lblTokiKojoGaku.Text = "当期控除額"
        '
        'lblShotokuKojogoGakuBefore5
        '
        Me.lblShotokuKojogoGakuBefore5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBefore5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuKojogoGakuBefore5.IsEllipse = True
        Me.lblShotokuKojogoGakuBefore5.Location = New System.Drawing.Point(583, 77)
        Me.lblShotokuKojogoGakuBefore5.Name = "lblShotokuKojogoGakuBefore5"
        Me.lblShotokuKojogoGakuBefore5.Size = New System.Drawing.Size(13, 13)
        Me.lblShotokuKojogoGakuBefore5.TabIndex = 2069
        Me.lblShotokuKojogoGakuBefore5.TabStop = False
        Me.lblShotokuKojogoGakuBefore5.Text = "23"
        Me.lblShotokuKojogoGakuBefore5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKojogoGakuBefore3
        '
        Me.lblShotokuKojogoGakuBefore3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBefore3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuKojogoGakuBefore3.IsEllipse = True
        Me.lblShotokuKojogoGakuBefore3.Location = New System.Drawing.Point(509, 77)
        Me.lblShotokuKojogoGakuBefore3.Name = "lblShotokuKojogoGakuBefore3"
        Me.lblShotokuKojogoGakuBefore3.Size = New System.Drawing.Size(13, 13)
        Me.lblShotokuKojogoGakuBefore3.TabIndex = 2067
        Me.lblShotokuKojogoGakuBefore3.TabStop = False
        Me.lblShotokuKojogoGakuBefore3.Text = "68"
        Me.lblShotokuKojogoGakuBefore3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKojogoGakuBefore2
        '
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuBefore2.Appearance = Appearance103
        Me.lblShotokuKojogoGakuBefore2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBefore2.Location = New System.Drawing.Point(444, 76)
        Me.lblShotokuKojogoGakuBefore2.Name = "lblShotokuKojogoGakuBefore2"
        Me.lblShotokuKojogoGakuBefore2.Size = New System.Drawing.Size(70, 16)
        Me.lblShotokuKojogoGakuBefore2.TabIndex = 2066
        Me.lblShotokuKojogoGakuBefore2.Text = "(第6号様式"
        '
        'lblShotokuKojogoGakuBefore1
        '
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuBefore1.Appearance = Appearance104
        Me.lblShotokuKojogoGakuBefore1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBefore1.Location = New System.Drawing.Point(444, 57)
        Me.lblShotokuKojogoGakuBefore1.Name = "lblShotokuKojogoGakuBefore1"
        Me.lblShotokuKojogoGakuBefore1.Size = New System.Drawing.Size(175, 16)
        Me.lblShotokuKojogoGakuBefore1.TabIndex = 2065
        Me.lblShotokuKojogoGakuBefore1.Text = "⑦の金額を控除する前の所得"
        '
        'lblShotokuKojogoGakuBefore4
        '
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuBefore4.Appearance = Appearance105
        Me.lblShotokuKojogoGakuBefore4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBefore4.Location = New System.Drawing.Point(525, 76)
        Me.lblShotokuKojogoGakuBefore4.Name = "lblShotokuKojogoGakuBefore4"
        Me.lblShotokuKojogoGakuBefore4.Size = New System.Drawing.Size(62, 16)
        Me.lblShotokuKojogoGakuBefore4.TabIndex = 2068
        Me.lblShotokuKojogoGakuBefore4.Text = "又は別表5"
        '
        'lblShotokuKojogoGakuBefore6
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuBefore6.Appearance = Appearance54
        Me.lblShotokuKojogoGakuBefore6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuBefore6.Location = New System.Drawing.Point(597, 76)
        Me.lblShotokuKojogoGakuBefore6.Name = "lblShotokuKojogoGakuBefore6"
        Me.lblShotokuKojogoGakuBefore6.Size = New System.Drawing.Size(16, 16)
        Me.lblShotokuKojogoGakuBefore6.TabIndex = 2070
        Me.lblShotokuKojogoGakuBefore6.Text = ")"
        '
        'lblShotokuKojogoGakuAfter5
        '
        Me.lblShotokuKojogoGakuAfter5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuAfter5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuKojogoGakuAfter5.IsEllipse = True
        Me.lblShotokuKojogoGakuAfter5.Location = New System.Drawing.Point(583, 31)
        Me.lblShotokuKojogoGakuAfter5.Name = "lblShotokuKojogoGakuAfter5"
        Me.lblShotokuKojogoGakuAfter5.Size = New System.Drawing.Size(13, 13)
        Me.lblShotokuKojogoGakuAfter5.TabIndex = 2062
        Me.lblShotokuKojogoGakuAfter5.TabStop = False
        Me.lblShotokuKojogoGakuAfter5.Text = "23"
        Me.lblShotokuKojogoGakuAfter5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKojogoGakuAfter3
        '
        Me.lblShotokuKojogoGakuAfter3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuAfter3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuKojogoGakuAfter3.IsEllipse = True
        Me.lblShotokuKojogoGakuAfter3.Location = New System.Drawing.Point(509, 31)
        Me.lblShotokuKojogoGakuAfter3.Name = "lblShotokuKojogoGakuAfter3"
        Me.lblShotokuKojogoGakuAfter3.Size = New System.Drawing.Size(13, 13)
        Me.lblShotokuKojogoGakuAfter3.TabIndex = 2060
        Me.lblShotokuKojogoGakuAfter3.TabStop = False
        Me.lblShotokuKojogoGakuAfter3.Text = "68"
        Me.lblShotokuKojogoGakuAfter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKojogoGakuAfter2
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuAfter2.Appearance = appearance4
        Me.lblShotokuKojogoGakuAfter2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
