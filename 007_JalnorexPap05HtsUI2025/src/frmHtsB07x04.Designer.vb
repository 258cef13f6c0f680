Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB07x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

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
        Dim UltraGroupBox1_Appearance As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim CustomToolTipData2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB07x04))
        UltraGroupBox1_Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlSonkinSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblShotokuSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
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
        Me.lblMeisaiKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKessonkinYokukiChosei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKessonYokukiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShotokuSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChoseimaeKessonYokukiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKurikoshiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKessonYokukiKurikoshiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuSashihikiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKessonJogaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShotokuSashihikiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKessonYokukiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShizaiTeikyoOtherGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtRiekiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblRiekiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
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
        Me.lblShihonTotal3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSashihikiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKurikoshiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShihonTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurikoshiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSashihikiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSashihikiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKessonKingakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKurikoshiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonTotal4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdKessonkinYokukiChosei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKessonkinYokukiChosei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.pnlMinjiSaisei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optKaisan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optMinjiSaisei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlSonkinSannyu.SuspendLayout()
        CType(Me.txtSashihikKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJogaiGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJogaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKessonkinYokukiChosei.SuspendLayout()
        CType(Me.shtKessonkinYokukiChosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMinjiSaisei.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 7
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(592, 32)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "別表七(四)　民事再生等評価換えが行われる場合以外の再生等欠損金の" & Global.Microsoft.VisualBasic.ChrW(13) & "損金算入及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　解散の場合の欠損金の損金算入に関する明細書"
        '
        'pnlSonkinSannyu
        '
        Me.pnlSonkinSannyu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSonkinSannyu.AutoScroll = True
        Me.pnlSonkinSannyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuSashihikiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku6)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiSashihikKessonYokukiKurikoshiNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo)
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
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiKessonJogaiGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine13)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine12)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine11)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine10)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonkinYokukiChosei)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblYen2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonJogaiGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblChoseimaeKessonYokukiKurikoshi2)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShotokuSashihikiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtTokiKojoGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtChoseimaeKessonYokukiKurikoshi)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKurikoshiKessonGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonJogaiGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblChoseimaeKessonYokukiKurikoshiNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblTokiKojoGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuSashihikiTotalNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKessonJogaiGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShotokuSashihikiTotal1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblChoseimaeKessonYokukiKurikoshi1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonJogaiGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine9)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine8)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoOtherGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblRiekiTotal2)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtRiekiTotal)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblRiekiTotalNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblRiekiTotal1)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtShizaiTeikyoOtherGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShizaiTeikyoOtherGaku)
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
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotal3)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotal2)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine47)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine56)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine25)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine39)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSashihikiKessonGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtKurikoshiKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotalNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKurikoshiKessonGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.txtSashihikiKessonGaku)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSashihikiKessonGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblSashihikiKessonGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonGaku2)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonGaku1)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine49)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKessonKingakuKeisan)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine52)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblKurikoshiKessonGakuNo)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotal1)
        Me.pnlSonkinSannyu.Controls.Add(Me.lblShihonTotal4)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine45)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine41)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine42)
        Me.pnlSonkinSannyu.Controls.Add(Me.JalnorexLine1)
        Me.pnlSonkinSannyu.Controls.Add(Me.dgdKessonkinYokukiChosei)
        Me.pnlSonkinSannyu.Location = New System.Drawing.Point(4, 88)
        Me.pnlSonkinSannyu.Name = "pnlSonkinSannyu"
        Me.pnlSonkinSannyu.Size = New System.Drawing.Size(817, 424)
        Me.pnlSonkinSannyu.TabIndex = 1
        '
        'lblShotokuSashihikiTotal
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotal.Appearance = Appearance1
        Me.lblShotokuSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotal.Location = New System.Drawing.Point(416, 57)
        Me.lblShotokuSashihikiTotal.Name = "lblShotokuSashihikiTotal"
        Me.lblShotokuSashihikiTotal.Size = New System.Drawing.Size(212, 32)
        Me.lblShotokuSashihikiTotal.TabIndex = 1435
        Me.lblShotokuSashihikiTotal.Text = " (別表四「43の①」)-(別表七(一)「4の計」)"
        '
        'lblMeisaiKessonJogaiGaku6
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku6.Appearance = Appearance2
        Me.lblMeisaiKessonJogaiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku6.Location = New System.Drawing.Point(576, 445)
        Me.lblMeisaiKessonJogaiGaku6.Name = "lblMeisaiKessonJogaiGaku6"
        Me.lblMeisaiKessonJogaiGaku6.Size = New System.Drawing.Size(8, 24)
        Me.lblMeisaiKessonJogaiGaku6.TabIndex = 1414
        Me.lblMeisaiKessonJogaiGaku6.Text = ")"
        '
        'lblMeisaiSashihikKessonYokukiKurikoshiNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Appearance = Appearance3
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Location = New System.Drawing.Point(593, 475)
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Name = "lblMeisaiSashihikKessonYokukiKurikoshiNo"
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Size = New System.Drawing.Size(200, 12)
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.TabIndex = 1433
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Text = "15"
        '
        'lblMeisaiKessonJogaiGakuNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGakuNo.Appearance = Appearance4
        Me.lblMeisaiKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGakuNo.Location = New System.Drawing.Point(386, 475)
        Me.lblMeisaiKessonJogaiGakuNo.Name = "lblMeisaiKessonJogaiGakuNo"
        Me.lblMeisaiKessonJogaiGakuNo.Size = New System.Drawing.Size(200, 12)
        Me.lblMeisaiKessonJogaiGakuNo.TabIndex = 1432
        Me.lblMeisaiKessonJogaiGakuNo.Text = "14"
        '
        'lblMeisaiChoseimaeKessonYokukiKurikoshiNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Appearance = Appearance5
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Location = New System.Drawing.Point(179, 475)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Name = "lblMeisaiChoseimaeKessonYokukiKurikoshiNo"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Size = New System.Drawing.Size(200, 12)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.TabIndex = 1431
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Text = "13"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine19.Location = New System.Drawing.Point(173, 472)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(624, 1)
        Me.JalnorexLine19.TabIndex = 1430
        Me.JalnorexLine19.TabStop = False
        '
        'txtSashihikKessonYokukiKurikoshiTotal
        '
        Me.txtSashihikKessonYokukiKurikoshiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikKessonYokukiKurikoshiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikKessonYokukiKurikoshiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtSashihikKessonYokukiKurikoshiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikKessonYokukiKurikoshiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikKessonYokukiKurikoshiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikKessonYokukiKurikoshiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikKessonYokukiKurikoshiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikKessonYokukiKurikoshiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikKessonYokukiKurikoshiTotal.Location = New System.Drawing.Point(656, 900)
        Me.txtSashihikKessonYokukiKurikoshiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikKessonYokukiKurikoshiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikKessonYokukiKurikoshiTotal.Name = "txtSashihikKessonYokukiKurikoshiTotal"
        Me.txtSashihikKessonYokukiKurikoshiTotal.ReadOnly = True
        Me.txtSashihikKessonYokukiKurikoshiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSashihikKessonYokukiKurikoshiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikKessonYokukiKurikoshiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikKessonYokukiKurikoshiTotal.TabIndex = 1429
        Me.txtSashihikKessonYokukiKurikoshiTotal.TabStop = False
        Me.txtSashihikKessonYokukiKurikoshiTotal.Value = Nothing
        '
        'txtKessonJogaiGakuTotal
        '
        Me.txtKessonJogaiGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonJogaiGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtKessonJogaiGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonJogaiGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJogaiGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGakuTotal.Location = New System.Drawing.Point(448, 900)
        Me.txtKessonJogaiGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonJogaiGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonJogaiGakuTotal.Name = "txtKessonJogaiGakuTotal"
        Me.txtKessonJogaiGakuTotal.ReadOnly = True
        Me.txtKessonJogaiGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKessonJogaiGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonJogaiGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGakuTotal.TabIndex = 1428
        Me.txtKessonJogaiGakuTotal.TabStop = False
        Me.txtKessonJogaiGakuTotal.Value = Nothing
        '
        'txtChoseimaeKessonYokukiKurikoshiTotal
        '
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Location = New System.Drawing.Point(240, 900)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Name = "txtChoseimaeKessonYokukiKurikoshiTotal"
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.ReadOnly = True
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.TabIndex = 1427
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.TabStop = False
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Value = Nothing
        '
        'lblMeisaiTotal
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblMeisaiTotal.Appearance = Appearance6
        Me.lblMeisaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiTotal.Location = New System.Drawing.Point(6, 900)
        Me.lblMeisaiTotal.Name = "lblMeisaiTotal"
        Me.lblMeisaiTotal.Size = New System.Drawing.Size(165, 21)
        Me.lblMeisaiTotal.TabIndex = 1426
        Me.lblMeisaiTotal.Text = "計"
        '
        'lblMeisaiJigyoNendoDate
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblMeisaiJigyoNendoDate.Appearance = Appearance7
        Me.lblMeisaiJigyoNendoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiJigyoNendoDate.JustifyFull = True
        Me.lblMeisaiJigyoNendoDate.Location = New System.Drawing.Point(6, 442)
        Me.lblMeisaiJigyoNendoDate.Name = "lblMeisaiJigyoNendoDate"
        Me.lblMeisaiJigyoNendoDate.Size = New System.Drawing.Size(165, 21)
        Me.lblMeisaiJigyoNendoDate.TabIndex = 1421
        Me.lblMeisaiJigyoNendoDate.Text = "発生事業年度"
        '
        'lblMeisaiSashihikKessonYokukiKurikoshi2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Appearance = Appearance8
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Location = New System.Drawing.Point(593, 447)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Name = "lblMeisaiSashihikKessonYokukiKurikoshi2"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.TabIndex = 1420
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Text = "(13)-(14)"
        '
        'lblMeisaiSashihikKessonYokukiKurikoshi1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Appearance = Appearance9
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.JustifyFull = True
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Location = New System.Drawing.Point(593, 420)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Name = "lblMeisaiSashihikKessonYokukiKurikoshi1"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.TabIndex = 1419
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Text = "差引欠損金の翌期繰越額"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 488)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine14.TabIndex = 1418
        Me.JalnorexLine14.TabStop = False
        '
        'lblMeisaiKessonJogaiGaku5
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku5.Appearance = Appearance10
        Me.lblMeisaiKessonJogaiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku5.Location = New System.Drawing.Point(394, 461)
        Me.lblMeisaiKessonJogaiGaku5.Name = "lblMeisaiKessonJogaiGaku5"
        Me.lblMeisaiKessonJogaiGaku5.Size = New System.Drawing.Size(184, 12)
        Me.lblMeisaiKessonJogaiGaku5.TabIndex = 1417
        Me.lblMeisaiKessonJogaiGaku5.Text = "少ない金額"
        '
        'lblMeisaiKessonJogaiGaku4
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku4.Appearance = Appearance11
        Me.lblMeisaiKessonJogaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku4.JustifyFull = True
        Me.lblMeisaiKessonJogaiGaku4.Location = New System.Drawing.Point(394, 451)
        Me.lblMeisaiKessonJogaiGaku4.Name = "lblMeisaiKessonJogaiGaku4"
        Me.lblMeisaiKessonJogaiGaku4.Size = New System.Drawing.Size(184, 12)
        Me.lblMeisaiKessonJogaiGaku4.TabIndex = 1416
        Me.lblMeisaiKessonJogaiGaku4.Text = "発生事業年度前の(14)の合計額)のうち"
        '
        'lblMeisaiKessonJogaiGaku3
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku3.Appearance = Appearance12
        Me.lblMeisaiKessonJogaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku3.JustifyFull = True
        Me.lblMeisaiKessonJogaiGaku3.Location = New System.Drawing.Point(394, 440)
        Me.lblMeisaiKessonJogaiGaku3.Name = "lblMeisaiKessonJogaiGaku3"
        Me.lblMeisaiKessonJogaiGaku3.Size = New System.Drawing.Size(184, 12)
        Me.lblMeisaiKessonJogaiGaku3.TabIndex = 1415
        Me.lblMeisaiKessonJogaiGaku3.Text = "当該発生事業年度の(13)と((12)-当該"
        '
        'lblMeisaiKessonJogaiGaku2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku2.Appearance = Appearance13
        Me.lblMeisaiKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku2.Location = New System.Drawing.Point(385, 445)
        Me.lblMeisaiKessonJogaiGaku2.Name = "lblMeisaiKessonJogaiGaku2"
        Me.lblMeisaiKessonJogaiGaku2.Size = New System.Drawing.Size(8, 24)
        Me.lblMeisaiKessonJogaiGaku2.TabIndex = 1413
        Me.lblMeisaiKessonJogaiGaku2.Text = "("
        '
        'lblMeisaiKessonJogaiGaku1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku1.Appearance = Appearance14
        Me.lblMeisaiKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku1.JustifyFull = True
        Me.lblMeisaiKessonJogaiGaku1.Location = New System.Drawing.Point(386, 420)
        Me.lblMeisaiKessonJogaiGaku1.Name = "lblMeisaiKessonJogaiGaku1"
        Me.lblMeisaiKessonJogaiGaku1.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiKessonJogaiGaku1.TabIndex = 1412
        Me.lblMeisaiKessonJogaiGaku1.Text = "欠損金額からないものとする金額"
        '
        'lblMeisaiChoseimaeKessonYokukiKurikoshi2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Appearance = Appearance15
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Location = New System.Drawing.Point(179, 447)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Name = "lblMeisaiChoseimaeKessonYokukiKurikoshi2"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.TabIndex = 1411
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Text = "(別表七(一)｢3｣-｢4｣)"
        '
        'lblMeisaiChoseimaeKessonYokukiKurikoshi1
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Appearance = Appearance16
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.JustifyFull = True
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Location = New System.Drawing.Point(179, 420)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Name = "lblMeisaiChoseimaeKessonYokukiKurikoshi1"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.TabIndex = 1410
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Text = "調整前の欠損金の翌期繰越額"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine13.Location = New System.Drawing.Point(589, 417)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 515)
        Me.JalnorexLine13.TabIndex = 1409
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine12.Location = New System.Drawing.Point(381, 417)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 515)
        Me.JalnorexLine12.TabIndex = 1408
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine11.Location = New System.Drawing.Point(173, 416)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 515)
        Me.JalnorexLine11.TabIndex = 1407
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 416)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine10.TabIndex = 1405
        Me.JalnorexLine10.TabStop = False
        '
        'lblKessonkinYokukiChosei
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKessonkinYokukiChosei.Appearance = Appearance17
        Me.lblKessonkinYokukiChosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonkinYokukiChosei.JustifyFull = True
        Me.lblKessonkinYokukiChosei.Location = New System.Drawing.Point(151, 395)
        Me.lblKessonkinYokukiChosei.Name = "lblKessonkinYokukiChosei"
        Me.lblKessonkinYokukiChosei.Size = New System.Drawing.Size(496, 16)
        Me.lblKessonkinYokukiChosei.TabIndex = 1404
        Me.lblKessonkinYokukiChosei.Text = "欠損金の翌期繰越額の調整"
        '
        'lblYen2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance18
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(777, 4)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(15, 15)
        Me.lblYen2.TabIndex = 1403
        Me.lblYen2.Text = "円"
        '
        'lblKessonJogaiGaku2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku2.Appearance = Appearance19
        Me.lblKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku2.Location = New System.Drawing.Point(416, 344)
        Me.lblKessonJogaiGaku2.Name = "lblKessonJogaiGaku2"
        Me.lblKessonJogaiGaku2.Size = New System.Drawing.Size(212, 16)
        Me.lblKessonJogaiGaku2.TabIndex = 1402
        Me.lblKessonJogaiGaku2.Text = "((10)と(11)のうち少ない金額)"
        '
        'lblChoseimaeKessonYokukiKurikoshi2
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKessonYokukiKurikoshi2.Appearance = Appearance20
        Me.lblChoseimaeKessonYokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKessonYokukiKurikoshi2.Location = New System.Drawing.Point(415, 248)
        Me.lblChoseimaeKessonYokukiKurikoshi2.Name = "lblChoseimaeKessonYokukiKurikoshi2"
        Me.lblChoseimaeKessonYokukiKurikoshi2.Size = New System.Drawing.Size(212, 16)
        Me.lblChoseimaeKessonYokukiKurikoshi2.TabIndex = 1401
        Me.lblChoseimaeKessonYokukiKurikoshi2.Text = "(13の計)"
        '
        'txtShotokuSashihikiTotal
        '
        Me.txtShotokuSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtShotokuSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuSashihikiTotal.Location = New System.Drawing.Point(655, 41)
        Me.txtShotokuSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuSashihikiTotal.Name = "txtShotokuSashihikiTotal"
        Me.txtShotokuSashihikiTotal.ReadOnly = True
        Me.txtShotokuSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShotokuSashihikiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSashihikiTotal.TabIndex = 6
        Me.txtShotokuSashihikiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuSashihikiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuSashihikiTotal.Value = Nothing
        '
        'txtTokiKojoGaku
        '
        Me.txtTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtTokiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGaku.Location = New System.Drawing.Point(655, 137)
        Me.txtTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku.Name = "txtTokiKojoGaku"
        Me.txtTokiKojoGaku.ReadOnly = True
        Me.txtTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtTokiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku.TabIndex = 1399
        Me.txtTokiKojoGaku.TabStop = False
        Me.txtTokiKojoGaku.Value = Nothing
        '
        'txtChoseimaeKessonYokukiKurikoshi
        '
        Me.txtChoseimaeKessonYokukiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtChoseimaeKessonYokukiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseimaeKessonYokukiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseimaeKessonYokukiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshi.Location = New System.Drawing.Point(655, 232)
        Me.txtChoseimaeKessonYokukiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseimaeKessonYokukiKurikoshi.Name = "txtChoseimaeKessonYokukiKurikoshi"
        Me.txtChoseimaeKessonYokukiKurikoshi.ReadOnly = True
        Me.txtChoseimaeKessonYokukiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtChoseimaeKessonYokukiKurikoshi.Size = New System.Drawing.Size(137, 21)
        Me.txtChoseimaeKessonYokukiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshi.TabIndex = 1398
        Me.txtChoseimaeKessonYokukiKurikoshi.TabStop = False
        Me.txtChoseimaeKessonYokukiKurikoshi.Value = Nothing
        '
        'lblKurikoshiKessonGaku2
        '
        Me.lblKurikoshiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKessonGaku2.JustifyFull = True
        Me.lblKurikoshiKessonGaku2.Location = New System.Drawing.Point(32, 220)
        Me.lblKurikoshiKessonGaku2.Name = "lblKurikoshiKessonGaku2"
        Me.lblKurikoshiKessonGaku2.Size = New System.Drawing.Size(213, 16)
        Me.lblKurikoshiKessonGaku2.TabIndex = 1397
        Me.lblKurikoshiKessonGaku2.Text = "事業年度から繰り越された欠損金額"
        '
        'lblTokiKojoGaku2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku2.Appearance = Appearance21
        Me.lblTokiKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku2.Location = New System.Drawing.Point(415, 152)
        Me.lblTokiKojoGaku2.Name = "lblTokiKojoGaku2"
        Me.lblTokiKojoGaku2.Size = New System.Drawing.Size(212, 16)
        Me.lblTokiKojoGaku2.TabIndex = 1394
        Me.lblTokiKojoGaku2.Text = "((4)、(8)と(9)のうち少ない金額)"
        '
        'lblTokiKojoGaku1
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku1.Appearance = Appearance22
        Me.lblTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku1.JustifyFull = True
        Me.lblTokiKojoGaku1.Location = New System.Drawing.Point(415, 128)
        Me.lblTokiKojoGaku1.Name = "lblTokiKojoGaku1"
        Me.lblTokiKojoGaku1.Size = New System.Drawing.Size(212, 15)
        Me.lblTokiKojoGaku1.TabIndex = 1395
        Me.lblTokiKojoGaku1.Text = "当期控除額"
        '
        'lblKessonJogaiGakuNo
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGakuNo.Appearance = Appearance23
        Me.lblKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGakuNo.Location = New System.Drawing.Point(629, 291)
        Me.lblKessonJogaiGakuNo.Name = "lblKessonJogaiGakuNo"
        Me.lblKessonJogaiGakuNo.Size = New System.Drawing.Size(18, 94)
        Me.lblKessonJogaiGakuNo.TabIndex = 1393
        Me.lblKessonJogaiGakuNo.Text = "12"
        '
        'lblChoseimaeKessonYokukiKurikoshiNo
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Appearance = Appearance24
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Location = New System.Drawing.Point(629, 195)
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Name = "lblChoseimaeKessonYokukiKurikoshiNo"
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Size = New System.Drawing.Size(18, 94)
        Me.lblChoseimaeKessonYokukiKurikoshiNo.TabIndex = 1392
        Me.lblChoseimaeKessonYokukiKurikoshiNo.Text = "11"
        '
        'lblTokiKojoGakuNo
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuNo.Appearance = Appearance25
        Me.lblTokiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuNo.Location = New System.Drawing.Point(629, 100)
        Me.lblTokiKojoGakuNo.Name = "lblTokiKojoGakuNo"
        Me.lblTokiKojoGakuNo.Size = New System.Drawing.Size(18, 94)
        Me.lblTokiKojoGakuNo.TabIndex = 1391
        Me.lblTokiKojoGakuNo.Text = "10"
        '
        'lblShotokuSashihikiTotalNo
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalNo.Appearance = Appearance26
        Me.lblShotokuSashihikiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalNo.Location = New System.Drawing.Point(629, 4)
        Me.lblShotokuSashihikiTotalNo.Name = "lblShotokuSashihikiTotalNo"
        Me.lblShotokuSashihikiTotalNo.Size = New System.Drawing.Size(18, 94)
        Me.lblShotokuSashihikiTotalNo.TabIndex = 1390
        Me.lblShotokuSashihikiTotalNo.Text = "9"
        '
        'txtKessonJogaiGaku
        '
        Me.txtKessonJogaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonJogaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtKessonJogaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonJogaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJogaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGaku.Location = New System.Drawing.Point(655, 328)
        Me.txtKessonJogaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonJogaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonJogaiGaku.Name = "txtKessonJogaiGaku"
        Me.txtKessonJogaiGaku.ReadOnly = True
        Me.txtKessonJogaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKessonJogaiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonJogaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGaku.TabIndex = 1389
        Me.txtKessonJogaiGaku.TabStop = False
        Me.txtKessonJogaiGaku.Value = Nothing
        '
        'lblShotokuSashihikiTotal1
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotal1.Appearance = Appearance27
        Me.lblShotokuSashihikiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotal1.JustifyFull = True
        Me.lblShotokuSashihikiTotal1.Location = New System.Drawing.Point(415, 32)
        Me.lblShotokuSashihikiTotal1.Name = "lblShotokuSashihikiTotal1"
        Me.lblShotokuSashihikiTotal1.Size = New System.Drawing.Size(212, 15)
        Me.lblShotokuSashihikiTotal1.TabIndex = 1388
        Me.lblShotokuSashihikiTotal1.Text = "所得金額差引計"
        '
        'lblChoseimaeKessonYokukiKurikoshi1
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKessonYokukiKurikoshi1.Appearance = Appearance28
        Me.lblChoseimaeKessonYokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKessonYokukiKurikoshi1.JustifyFull = True
        Me.lblChoseimaeKessonYokukiKurikoshi1.Location = New System.Drawing.Point(415, 224)
        Me.lblChoseimaeKessonYokukiKurikoshi1.Name = "lblChoseimaeKessonYokukiKurikoshi1"
        Me.lblChoseimaeKessonYokukiKurikoshi1.Size = New System.Drawing.Size(212, 15)
        Me.lblChoseimaeKessonYokukiKurikoshi1.TabIndex = 1386
        Me.lblChoseimaeKessonYokukiKurikoshi1.Text = "調整前の欠損金の翌期繰越額"
        '
        'lblKessonJogaiGaku1
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku1.Appearance = Appearance29
        Me.lblKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku1.JustifyFull = True
        Me.lblKessonJogaiGaku1.Location = New System.Drawing.Point(416, 320)
        Me.lblKessonJogaiGaku1.Name = "lblKessonJogaiGaku1"
        Me.lblKessonJogaiGaku1.Size = New System.Drawing.Size(212, 15)
        Me.lblKessonJogaiGaku1.TabIndex = 1385
        Me.lblKessonJogaiGaku1.Text = "欠損金額からないものとする金額"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine9.Location = New System.Drawing.Point(628, 2)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine9.TabIndex = 1384
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine8.Location = New System.Drawing.Point(647, 2)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine8.TabIndex = 1383
        Me.JalnorexLine8.TabStop = False
        '
        'lblShizaiTeikyoOtherGakuNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoOtherGakuNo.Appearance = Appearance30
        Me.lblShizaiTeikyoOtherGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoOtherGakuNo.Location = New System.Drawing.Point(247, 105)
        Me.lblShizaiTeikyoOtherGakuNo.Name = "lblShizaiTeikyoOtherGakuNo"
        Me.lblShizaiTeikyoOtherGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShizaiTeikyoOtherGakuNo.TabIndex = 1379
        Me.lblShizaiTeikyoOtherGakuNo.Text = "3"
        '
        'lblRiekiTotal2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblRiekiTotal2.Appearance = Appearance31
        Me.lblRiekiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTotal2.Location = New System.Drawing.Point(31, 176)
        Me.lblRiekiTotal2.Name = "lblRiekiTotal2"
        Me.lblRiekiTotal2.Size = New System.Drawing.Size(212, 16)
        Me.lblRiekiTotal2.TabIndex = 1382
        Me.lblRiekiTotal2.Text = "(1)+(2)+(3)"
        '
        'txtRiekiTotal
        '
        Me.txtRiekiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtRiekiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRiekiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRiekiTotal.Location = New System.Drawing.Point(273, 160)
        Me.txtRiekiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRiekiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRiekiTotal.Name = "txtRiekiTotal"
        Me.txtRiekiTotal.ReadOnly = True
        Me.txtRiekiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtRiekiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtRiekiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotal.TabIndex = 1369
        Me.txtRiekiTotal.TabStop = False
        Me.txtRiekiTotal.Value = Nothing
        '
        'lblRiekiTotalNo
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblRiekiTotalNo.Appearance = Appearance32
        Me.lblRiekiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTotalNo.Location = New System.Drawing.Point(247, 153)
        Me.lblRiekiTotalNo.Name = "lblRiekiTotalNo"
        Me.lblRiekiTotalNo.Size = New System.Drawing.Size(18, 34)
        Me.lblRiekiTotalNo.TabIndex = 1381
        Me.lblRiekiTotalNo.Text = "4"
        '
        'lblRiekiTotal1
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblRiekiTotal1.Appearance = Appearance33
        Me.lblRiekiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTotal1.Location = New System.Drawing.Point(31, 154)
        Me.lblRiekiTotal1.Name = "lblRiekiTotal1"
        Me.lblRiekiTotal1.Size = New System.Drawing.Size(212, 16)
        Me.lblRiekiTotal1.TabIndex = 1380
        Me.lblRiekiTotal1.Text = "計"
        '
        'txtShizaiTeikyoOtherGaku
        '
        Me.txtShizaiTeikyoOtherGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShizaiTeikyoOtherGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShizaiTeikyoOtherGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(273, 112)
        Me.txtShizaiTeikyoOtherGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShizaiTeikyoOtherGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShizaiTeikyoOtherGaku.Name = "txtShizaiTeikyoOtherGaku"
        Me.txtShizaiTeikyoOtherGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShizaiTeikyoOtherGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoOtherGaku.TabIndex = 2
        Me.txtShizaiTeikyoOtherGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShizaiTeikyoOtherGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShizaiTeikyoOtherGaku.Value = Nothing
        '
        'lblShizaiTeikyoOtherGaku
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoOtherGaku.Appearance = Appearance34
        Me.lblShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoOtherGaku.JustifyFull = True
        Me.lblShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(31, 100)
        Me.lblShizaiTeikyoOtherGaku.Name = "lblShizaiTeikyoOtherGaku"
        Me.lblShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(212, 45)
        Me.lblShizaiTeikyoOtherGaku.TabIndex = 1378
        Me.lblShizaiTeikyoOtherGaku.Text = "私財提供を受けた金銭以外の資産の価額"
        '
        'txtShizaiTeikyoGaku
        '
        Me.txtShizaiTeikyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShizaiTeikyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShizaiTeikyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShizaiTeikyoGaku.Location = New System.Drawing.Point(273, 64)
        Me.txtShizaiTeikyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShizaiTeikyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShizaiTeikyoGaku.Name = "txtShizaiTeikyoGaku"
        Me.txtShizaiTeikyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShizaiTeikyoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShizaiTeikyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShizaiTeikyoGaku.TabIndex = 1
        Me.txtShizaiTeikyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShizaiTeikyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShizaiTeikyoGaku.Value = Nothing
        '
        'txtSaimuMenjoGaku
        '
        Me.txtSaimuMenjoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaimuMenjoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaimuMenjoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaimuMenjoGaku.Location = New System.Drawing.Point(273, 17)
        Me.txtSaimuMenjoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaimuMenjoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaimuMenjoGaku.Name = "txtSaimuMenjoGaku"
        Me.txtSaimuMenjoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSaimuMenjoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaimuMenjoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaimuMenjoGaku.TabIndex = 0
        Me.txtSaimuMenjoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaimuMenjoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSaimuMenjoGaku.Value = Nothing
        '
        'lblShizaiTeikyoGakuNo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoGakuNo.Appearance = Appearance35
        Me.lblShizaiTeikyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoGakuNo.Location = New System.Drawing.Point(247, 57)
        Me.lblShizaiTeikyoGakuNo.Name = "lblShizaiTeikyoGakuNo"
        Me.lblShizaiTeikyoGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShizaiTeikyoGakuNo.TabIndex = 1377
        Me.lblShizaiTeikyoGakuNo.Text = "2"
        '
        'lblShizaiTeikyoGaku
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoGaku.Appearance = Appearance36
        Me.lblShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoGaku.JustifyFull = True
        Me.lblShizaiTeikyoGaku.Location = New System.Drawing.Point(31, 52)
        Me.lblShizaiTeikyoGaku.Name = "lblShizaiTeikyoGaku"
        Me.lblShizaiTeikyoGaku.Size = New System.Drawing.Size(212, 45)
        Me.lblShizaiTeikyoGaku.TabIndex = 1376
        Me.lblShizaiTeikyoGaku.Text = "私財提供を受けた金銭の額"
        '
        'lblYen1
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance37
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(395, 4)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(15, 15)
        Me.lblYen1.TabIndex = 1375
        Me.lblYen1.Text = "円"
        '
        'lblSaimuMenjoGakuNo
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblSaimuMenjoGakuNo.Appearance = Appearance38
        Me.lblSaimuMenjoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaimuMenjoGakuNo.Location = New System.Drawing.Point(247, 10)
        Me.lblSaimuMenjoGakuNo.Name = "lblSaimuMenjoGakuNo"
        Me.lblSaimuMenjoGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblSaimuMenjoGakuNo.TabIndex = 1374
        Me.lblSaimuMenjoGakuNo.Text = "1"
        '
        'lblSaimuMenjoGaku
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSaimuMenjoGaku.Appearance = Appearance39
        Me.lblSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSaimuMenjoGaku.JustifyFull = True
        Me.lblSaimuMenjoGaku.Location = New System.Drawing.Point(31, 5)
        Me.lblSaimuMenjoGaku.Name = "lblSaimuMenjoGaku"
        Me.lblSaimuMenjoGaku.Size = New System.Drawing.Size(212, 45)
        Me.lblSaimuMenjoGaku.TabIndex = 1373
        Me.lblSaimuMenjoGaku.Text = "債務の免除を受けた金額"
        '
        'lblSaimuMenjoRiekiUchiwake
        '
        Appearance40.TextHAlignAsString = "Center"
        Me.lblSaimuMenjoRiekiUchiwake.Appearance = Appearance40
        Me.lblSaimuMenjoRiekiUchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaimuMenjoRiekiUchiwake.Location = New System.Drawing.Point(2, 14)
        Me.lblSaimuMenjoRiekiUchiwake.Name = "lblSaimuMenjoRiekiUchiwake"
        Me.lblSaimuMenjoRiekiUchiwake.Size = New System.Drawing.Size(28, 170)
        Me.lblSaimuMenjoRiekiUchiwake.TabIndex = 1368
        Me.lblSaimuMenjoRiekiUchiwake.Text = "債務免除等による利益の内訳"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine7.Location = New System.Drawing.Point(30, 146)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine7.TabIndex = 1367
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine6.Location = New System.Drawing.Point(30, 50)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine6.TabIndex = 1366
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine5.Location = New System.Drawing.Point(30, 98)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(767, 1)
        Me.JalnorexLine5.TabIndex = 1365
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine4.Location = New System.Drawing.Point(414, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine4.TabIndex = 1364
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine3.Location = New System.Drawing.Point(30, 338)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine3.TabIndex = 1363
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 386)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine2.TabIndex = 1362
        Me.JalnorexLine2.TabStop = False
        '
        'txtShihonTotal
        '
        Me.txtShihonTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtShihonTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonTotal.Location = New System.Drawing.Point(286, 257)
        Me.txtShihonTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonTotal.Name = "txtShihonTotal"
        Me.txtShihonTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShihonTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtShihonTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonTotal.TabIndex = 4
        Me.txtShihonTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShihonTotal.Value = Nothing
        '
        'lblShihonTotal3
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblShihonTotal3.Appearance = Appearance41
        Me.lblShihonTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotal3.Location = New System.Drawing.Point(31, 277)
        Me.lblShihonTotal3.Name = "lblShihonTotal3"
        Me.lblShihonTotal3.Size = New System.Drawing.Size(212, 12)
        Me.lblShihonTotal3.TabIndex = 1360
        Me.lblShihonTotal3.Text = "(プラスの場合は0)"
        '
        'lblShihonTotal2
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblShihonTotal2.Appearance = Appearance42
        Me.lblShihonTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotal2.Location = New System.Drawing.Point(31, 262)
        Me.lblShihonTotal2.Name = "lblShihonTotal2"
        Me.lblShihonTotal2.Size = New System.Drawing.Size(212, 12)
        Me.lblShihonTotal2.TabIndex = 1359
        Me.lblShihonTotal2.Text = "(別表五(一)「36の④」)"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine47.Location = New System.Drawing.Point(30, 290)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(767, 1)
        Me.JalnorexLine47.TabIndex = 1357
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine56.Location = New System.Drawing.Point(30, 2)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine56.TabIndex = 1340
        Me.JalnorexLine56.TabStop = False
        '
        'txtKessonGaku
        '
        Me.txtKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonGaku.Location = New System.Drawing.Point(273, 304)
        Me.txtKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonGaku.Name = "txtKessonGaku"
        Me.txtKessonGaku.ReadOnly = True
        Me.txtKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonGaku.TabIndex = 1337
        Me.txtKessonGaku.TabStop = False
        Me.txtKessonGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine25.Location = New System.Drawing.Point(246, 2)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine25.TabIndex = 1341
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine39.Location = New System.Drawing.Point(265, 2)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 385)
        Me.JalnorexLine39.TabIndex = 1356
        Me.JalnorexLine39.TabStop = False
        '
        'lblSashihikiKessonGaku1
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSashihikiKessonGaku1.Appearance = Appearance43
        Me.lblSashihikiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKessonGaku1.JustifyFull = True
        Me.lblSashihikiKessonGaku1.Location = New System.Drawing.Point(31, 345)
        Me.lblSashihikiKessonGaku1.Name = "lblSashihikiKessonGaku1"
        Me.lblSashihikiKessonGaku1.Size = New System.Drawing.Size(212, 15)
        Me.lblSashihikiKessonGaku1.TabIndex = 1353
        Me.lblSashihikiKessonGaku1.Text = "差引欠損金額"
        '
        'lblKessonGakuNo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKessonGakuNo.Appearance = Appearance44
        Me.lblKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonGakuNo.Location = New System.Drawing.Point(247, 297)
        Me.lblKessonGakuNo.Name = "lblKessonGakuNo"
        Me.lblKessonGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblKessonGakuNo.TabIndex = 1350
        Me.lblKessonGakuNo.Text = "7"
        '
        'txtKurikoshiKessonGaku
        '
        Me.txtKurikoshiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtKurikoshiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurikoshiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiKessonGaku.Location = New System.Drawing.Point(273, 208)
        Me.txtKurikoshiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurikoshiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurikoshiKessonGaku.Name = "txtKurikoshiKessonGaku"
        Me.txtKurikoshiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKurikoshiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKurikoshiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKessonGaku.TabIndex = 3
        Me.txtKurikoshiKessonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurikoshiKessonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKurikoshiKessonGaku.Value = Nothing
        '
        'lblShihonTotalNo
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblShihonTotalNo.Appearance = Appearance45
        Me.lblShihonTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotalNo.Location = New System.Drawing.Point(247, 250)
        Me.lblShihonTotalNo.Name = "lblShihonTotalNo"
        Me.lblShihonTotalNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShihonTotalNo.TabIndex = 1346
        Me.lblShihonTotalNo.Text = "6"
        '
        'lblKurikoshiKessonGaku1
        '
        Me.lblKurikoshiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKessonGaku1.JustifyFull = True
        Me.lblKurikoshiKessonGaku1.Location = New System.Drawing.Point(32, 204)
        Me.lblKurikoshiKessonGaku1.Name = "lblKurikoshiKessonGaku1"
        Me.lblKurikoshiKessonGaku1.Size = New System.Drawing.Size(213, 16)
        Me.lblKurikoshiKessonGaku1.TabIndex = 1354
        Me.lblKurikoshiKessonGaku1.Text = "適用年度終了の時における前期以前の"
        '
        'txtSashihikiKessonGaku
        '
        Me.txtSashihikiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtSashihikiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKessonGaku.Location = New System.Drawing.Point(273, 352)
        Me.txtSashihikiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKessonGaku.Name = "txtSashihikiKessonGaku"
        Me.txtSashihikiKessonGaku.ReadOnly = True
        Me.txtSashihikiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.ChangeSign, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSashihikiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKessonGaku.TabIndex = 1336
        Me.txtSashihikiKessonGaku.TabStop = False
        Me.txtSashihikiKessonGaku.Value = Nothing
        '
        'lblSashihikiKessonGaku2
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblSashihikiKessonGaku2.Appearance = Appearance46
        Me.lblSashihikiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKessonGaku2.Location = New System.Drawing.Point(31, 366)
        Me.lblSashihikiKessonGaku2.Name = "lblSashihikiKessonGaku2"
        Me.lblSashihikiKessonGaku2.Size = New System.Drawing.Size(212, 16)
        Me.lblSashihikiKessonGaku2.TabIndex = 1352
        Me.lblSashihikiKessonGaku2.Text = "(5)-(6)-(7)"
        '
        'lblSashihikiKessonGakuNo
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblSashihikiKessonGakuNo.Appearance = Appearance47
        Me.lblSashihikiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKessonGakuNo.Location = New System.Drawing.Point(247, 346)
        Me.lblSashihikiKessonGakuNo.Name = "lblSashihikiKessonGakuNo"
        Me.lblSashihikiKessonGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblSashihikiKessonGakuNo.TabIndex = 1351
        Me.lblSashihikiKessonGakuNo.Text = "8"
        '
        'lblKessonGaku2
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKessonGaku2.Appearance = Appearance48
        Me.lblKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonGaku2.Location = New System.Drawing.Point(31, 318)
        Me.lblKessonGaku2.Name = "lblKessonGaku2"
        Me.lblKessonGaku2.Size = New System.Drawing.Size(212, 16)
        Me.lblKessonGaku2.TabIndex = 1349
        Me.lblKessonGaku2.Text = "(別表七(一)「4の計」)"
        '
        'lblKessonGaku1
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKessonGaku1.Appearance = Appearance49
        Me.lblKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonGaku1.JustifyFull = True
        Me.lblKessonGaku1.Location = New System.Drawing.Point(31, 295)
        Me.lblKessonGaku1.Name = "lblKessonGaku1"
        Me.lblKessonGaku1.Size = New System.Drawing.Size(212, 21)
        Me.lblKessonGaku1.TabIndex = 1348
        Me.lblKessonGaku1.Text = "欠損金の当期控除額"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine49.Location = New System.Drawing.Point(30, 242)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine49.TabIndex = 1347
        Me.JalnorexLine49.TabStop = False
        '
        'lblKessonKingakuKeisan
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKessonKingakuKeisan.Appearance = Appearance50
        Me.lblKessonKingakuKeisan.Location = New System.Drawing.Point(2, 232)
        Me.lblKessonKingakuKeisan.Name = "lblKessonKingakuKeisan"
        Me.lblKessonKingakuKeisan.Size = New System.Drawing.Size(28, 120)
        Me.lblKessonKingakuKeisan.TabIndex = 1345
        Me.lblKessonKingakuKeisan.Text = "欠損金額等の計算"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 194)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine52.TabIndex = 1344
        Me.JalnorexLine52.TabStop = False
        '
        'lblKurikoshiKessonGakuNo
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKessonGakuNo.Appearance = Appearance51
        Me.lblKurikoshiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKessonGakuNo.Location = New System.Drawing.Point(247, 201)
        Me.lblKurikoshiKessonGakuNo.Name = "lblKurikoshiKessonGakuNo"
        Me.lblKurikoshiKessonGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblKurikoshiKessonGakuNo.TabIndex = 1342
        Me.lblKurikoshiKessonGakuNo.Text = "5"
        '
        'lblShihonTotal1
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblShihonTotal1.Appearance = Appearance52
        Me.lblShihonTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotal1.JustifyFull = True
        Me.lblShihonTotal1.Location = New System.Drawing.Point(31, 245)
        Me.lblShihonTotal1.Name = "lblShihonTotal1"
        Me.lblShihonTotal1.Size = New System.Drawing.Size(212, 16)
        Me.lblShihonTotal1.TabIndex = 1358
        Me.lblShihonTotal1.Text = "適用年度終了の時における資本金等の額"
        '
        'lblShihonTotal4
        '
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblShihonTotal4.Appearance = Appearance53
        Me.lblShihonTotal4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotal4.Location = New System.Drawing.Point(269, 257)
        Me.lblShihonTotal4.Name = "lblShihonTotal4"
        Me.lblShihonTotal4.Size = New System.Drawing.Size(14, 21)
        Me.lblShihonTotal4.TabIndex = 1361
        Me.lblShihonTotal4.Text = "△"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(797, 2)
        Me.JalnorexLine45.TabIndex = 1312
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(796, 1)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 932)
        Me.JalnorexLine41.TabIndex = 1315
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.タブ
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 931)
        Me.JalnorexLine42.TabIndex = 1314
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.単線
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 931)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(797, 2)
        Me.JalnorexLine1.TabIndex = 1334
        Me.JalnorexLine1.TabStop = False
        '
        'dgdKessonkinYokukiChosei
        '
        Me.dgdKessonkinYokukiChosei.AllowTabsResize = False
        Me.dgdKessonkinYokukiChosei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKessonkinYokukiChosei.Controls.Add(Me.shtKessonkinYokukiChosei)
        Me.dgdKessonkinYokukiChosei.KeepHighlighted = False
        Me.dgdKessonkinYokukiChosei.Location = New System.Drawing.Point(0, 489)
        Me.dgdKessonkinYokukiChosei.Name = "dgdKessonkinYokukiChosei"
        Me.dgdKessonkinYokukiChosei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKessonkinYokukiChosei.ShowTabs = False
        Me.dgdKessonkinYokukiChosei.Size = New System.Drawing.Size(796, 401)
        Me.dgdKessonkinYokukiChosei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKessonkinYokukiChosei.TabIndex = 1434
        '
        'shtKessonkinYokukiChosei
        '
        Me.shtKessonkinYokukiChosei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKessonkinYokukiChosei.AutoScroll = True
        Me.shtKessonkinYokukiChosei.CustomToolTipInfo = CustomToolTipData2
        Me.shtKessonkinYokukiChosei.Data = CType(resources.GetObject("shtKessonkinYokukiChosei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKessonkinYokukiChosei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.ポップアップ
        Me.shtKessonkinYokukiChosei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKessonkinYokukiChosei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKessonkinYokukiChosei.Location = New System.Drawing.Point(0, 0)
        Me.shtKessonkinYokukiChosei.Name = "shtKessonkinYokukiChosei"
        Me.shtKessonkinYokukiChosei.Size = New System.Drawing.Size(796, 401)
        Me.shtKessonkinYokukiChosei.TabIndex = 1
        Me.shtKessonkinYokukiChosei.TabStop = False
        Me.shtKessonkinYokukiChosei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlMinjiSaisei
        '
        Me.pnlMinjiSaisei.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlMinjiSaisei.Controls.Add(Me.optKaisan)
        Me.pnlMinjiSaisei.Controls.Add(Me.optMinjiSaisei)
        Me.pnlMinjiSaisei.Location = New System.Drawing.Point(8, 48)
        Me.pnlMinjiSaisei.Name = "pnlMinjiSaisei"
        Me.pnlMinjiSaisei.Size = New System.Drawing.Size(291, 40)
        Me.pnlMinjiSaisei.TabIndex = 0
        '
        'optKaisan
        '
        Me.optKaisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKaisan.Location = New System.Drawing.Point(8, 21)
        Me.optKaisan.Name = "optKaisan"
        Me.optKaisan.Size = New System.Drawing.Size(112, 18)
        Me.optKaisan.TabIndex = 1
        Me.optKaisan.Text = "解散の場合"
        '
        'optMinjiSaisei
        '
        Me.optMinjiSaisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMinjiSaisei.Location = New System.Drawing.Point(8, 3)
        Me.optMinjiSaisei.Name = "optMinjiSaisei"
        Me.optMinjiSaisei.Size = New System.Drawing.Size(280, 18)
        Me.optMinjiSaisei.TabIndex = 0
        Me.optMinjiSaisei.Text = "民事再生等評価換えが行われる場合以外"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        UltraGroupBox1_Appearance.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = UltraGroupBox1_Appearance
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 2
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
        'frmHtsB07x04
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlSonkinSannyu)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlMinjiSaisei)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB07x04"
        Me.ReportClassName = New String() {"HtsB07x04Edit"}
        Me.Size = New System.Drawing.Size(848, 595)
        Me.Controls.SetChildIndex(Me.pnlMinjiSaisei, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlSonkinSannyu, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlSonkinSannyu.ResumeLayout(False)
        CType(Me.txtSashihikKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJogaiGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJogaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKessonkinYokukiChosei.ResumeLayout(False)
        CType(Me.shtKessonkinYokukiChosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMinjiSaisei.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
