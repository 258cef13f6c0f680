Partial Public Class frmHtsB11x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHojinHenpinChoseiSonSannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblBaibaiRiekiRitsu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiRiekiRitsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHempinRitsu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHempinRitsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlUriageKijun = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitUriageKijunLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKuriireLimitUriageKijunLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKuriireLimitUriageKijunTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriireLimitUriageKijunLimitGakuNote = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitUriageKijunLimitGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitUriageKijunTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitUriageKijunTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlUrikakeKijun = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKuriireLimitUrikakeKijunLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriireLimitUrikakeKijunLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKuriireLimitUrikakeKijunTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriireLimitUrikakeKijunTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitUrikakeKijunTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtBaibaiRiekiRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKuriireLimitChokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHempinRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtBaibaiUriageGenka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtBaibaiUriageDaka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHempinBaibaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriireLimitChokaGakuNote = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblUriageKijun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKuriireLimitChokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimitChokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKuriireGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblUrikakeKijun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireLimit = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiRieki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiRiekiRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiSashihikiRieki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiUriageGenka = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiUriageDaka = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblBaibaiRiekiRitsuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiSashihikiRiekiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiUriageGenkaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblBaibaiUriageDakaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHempinRitsuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHempinBaibaiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHempinRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHempin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHempinBaibaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHempinUriageDakaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtBaibaiSashihikiRieki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHempinUriageDaka = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHempinUriageDaka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.cboCalcKijun = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.lblPlate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHojinHenpinChoseiSonSannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlHojinHenpinChoseiSonSannyu1.SuspendLayout()
        Me.pnlUriageKijun.SuspendLayout()
        CType(Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitUriageKijunLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitUriageKijunTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUrikakeKijun.SuspendLayout()
        CType(Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitUrikakeKijunLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitUrikakeKijunTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaibaiRiekiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitChokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHempinRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKuriireGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaibaiUriageGenka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaibaiUriageDaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHempinBaibaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaibaiSashihikiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHempinUriageDaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCalcKijun, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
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
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(420, 16)
        Me.lblFrmTitle.TabIndex = 3
        Me.lblFrmTitle.Text = "別表十一(二)　返品調整引当金の損金算入に関する明細書"
        '
        'pnlHojinHenpinChoseiSonSannyu1
        '
        Me.pnlHojinHenpinChoseiSonSannyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblEn1)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblEn3)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine25)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiRiekiRitsu3)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiRiekiRitsu2)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine24)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinRitsu3)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinRitsu2)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine20)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine8)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine6)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine5)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine9)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine7)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine4)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine2)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.pnlUriageKijun)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.pnlUrikakeKijun)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtBaibaiRiekiRitsu)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtKuriireLimitChokaGaku)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtHempinRitsu)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtTokiKuriireGaku)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtBaibaiUriageGenka)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtBaibaiUriageDaka)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtHempinBaibaiTotal)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblKuriireLimitChokaGakuNote)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblUriageKijun)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine12)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblKuriireLimitChokaGakuNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblKuriireLimitChokaGaku)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblTokiKuriireGakuNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblUrikakeKijun)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblTokiKuriireGaku)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblKuriireLimit)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiRieki)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiRiekiRitsu)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiSashihikiRieki)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiUriageGenka)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiUriageDaka)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine3)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiRiekiRitsuNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiSashihikiRiekiNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiUriageGenkaNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblBaibaiUriageDakaNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinRitsuNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinBaibaiTotalNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinRitsu)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempin)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinBaibaiTotal)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine21)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinUriageDakaNo)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine19)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine18)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine17)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine16)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine15)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine14)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine10)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine23)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine22)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtBaibaiSashihikiRieki)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblHempinUriageDaka)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine13)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.txtHempinUriageDaka)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine11)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.JalnorexLine1)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.cboCalcKijun)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblPlate)
        Me.pnlHojinHenpinChoseiSonSannyu1.Controls.Add(Me.lblEn2)
        Me.pnlHojinHenpinChoseiSonSannyu1.Location = New System.Drawing.Point(4, 32)
        Me.pnlHojinHenpinChoseiSonSannyu1.Name = "pnlHojinHenpinChoseiSonSannyu1"
        Me.pnlHojinHenpinChoseiSonSannyu1.Size = New System.Drawing.Size(774, 478)
        Me.pnlHojinHenpinChoseiSonSannyu1.TabIndex = 0
        '
        'lblEn1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance2
        Me.lblEn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(372, 30)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(20, 18)
        Me.lblEn1.TabIndex = 67
        Me.lblEn1.Text = "円"
        Me.lblEn1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblEn3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblEn3.Appearance = Appearance3
        Me.lblEn3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.Location = New System.Drawing.Point(748, 32)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(20, 18)
        Me.lblEn3.TabIndex = 66
        Me.lblEn3.Text = "円"
        Me.lblEn3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(164, 444)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine25.TabIndex = 65
        Me.JalnorexLine25.TabStop = False
        '
        'lblBaibaiRiekiRitsu3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblBaibaiRiekiRitsu3.Appearance = Appearance4
        Me.lblBaibaiRiekiRitsu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiRiekiRitsu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiRiekiRitsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiRiekiRitsu3.Location = New System.Drawing.Point(164, 448)
        Me.lblBaibaiRiekiRitsu3.Name = "lblBaibaiRiekiRitsu3"
        Me.lblBaibaiRiekiRitsu3.Size = New System.Drawing.Size(27, 19)
        Me.lblBaibaiRiekiRitsu3.TabIndex = 64
        Me.lblBaibaiRiekiRitsu3.Text = "(4)"
        Me.lblBaibaiRiekiRitsu3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblBaibaiRiekiRitsu2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblBaibaiRiekiRitsu2.Appearance = Appearance5
        Me.lblBaibaiRiekiRitsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiRiekiRitsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiRiekiRitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiRiekiRitsu2.Location = New System.Drawing.Point(164, 426)
        Me.lblBaibaiRiekiRitsu2.Name = "lblBaibaiRiekiRitsu2"
        Me.lblBaibaiRiekiRitsu2.Size = New System.Drawing.Size(28, 18)
        Me.lblBaibaiRiekiRitsu2.TabIndex = 63
        Me.lblBaibaiRiekiRitsu2.Text = "(6)"
        Me.lblBaibaiRiekiRitsu2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(164, 188)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine24.TabIndex = 60
        Me.JalnorexLine24.TabStop = False
        '
        'lblHempinRitsu3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHempinRitsu3.Appearance = Appearance6
        Me.lblHempinRitsu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinRitsu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinRitsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinRitsu3.Location = New System.Drawing.Point(164, 190)
        Me.lblHempinRitsu3.Name = "lblHempinRitsu3"
        Me.lblHempinRitsu3.Size = New System.Drawing.Size(28, 19)
        Me.lblHempinRitsu3.TabIndex = 62
        Me.lblHempinRitsu3.Text = "(1)"
        Me.lblHempinRitsu3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHempinRitsu2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHempinRitsu2.Appearance = Appearance7
        Me.lblHempinRitsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinRitsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinRitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinRitsu2.Location = New System.Drawing.Point(164, 168)
        Me.lblHempinRitsu2.Name = "lblHempinRitsu2"
        Me.lblHempinRitsu2.Size = New System.Drawing.Size(28, 18)
        Me.lblHempinRitsu2.TabIndex = 61
        Me.lblHempinRitsu2.Text = "(2)"
        Me.lblHempinRitsu2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(444, 102)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 296)
        Me.JalnorexLine20.TabIndex = 40
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(444, 324)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(328, 1)
        Me.JalnorexLine8.TabIndex = 5
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(444, 176)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(328, 1)
        Me.JalnorexLine6.TabIndex = 3
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(392, 102)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine5.TabIndex = 1
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(392, 398)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine9.TabIndex = 2
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(420, 250)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine7.TabIndex = 4
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(624, 26)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 450)
        Me.JalnorexLine4.TabIndex = 42
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(600, 26)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 450)
        Me.JalnorexLine2.TabIndex = 41
        Me.JalnorexLine2.TabStop = False
        '
        'pnlUriageKijun
        '
        Me.pnlUriageKijun.Controls.Add(Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi)
        Me.pnlUriageKijun.Controls.Add(Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo)
        Me.pnlUriageKijun.Controls.Add(Me.lblKuriireLimitUriageKijunLimitGaku)
        Me.pnlUriageKijun.Controls.Add(Me.txtKuriireLimitUriageKijunLimitGaku)
        Me.pnlUriageKijun.Controls.Add(Me.linKuriireLimitUriageKijunLimitGakuNoteDivide)
        Me.pnlUriageKijun.Controls.Add(Me.txtKuriireLimitUriageKijunTotal)
        Me.pnlUriageKijun.Controls.Add(Me.lblKuriireLimitUriageKijunLimitGakuNote)
        Me.pnlUriageKijun.Controls.Add(Me.lblKuriireLimitUriageKijunLimitGakuNo)
        Me.pnlUriageKijun.Controls.Add(Me.lblKuriireLimitUriageKijunTotalNo)
        Me.pnlUriageKijun.Controls.Add(Me.lblKuriireLimitUriageKijunTotal)
        Me.pnlUriageKijun.Location = New System.Drawing.Point(444, 250)
        Me.pnlUriageKijun.Name = "pnlUriageKijun"
        Me.pnlUriageKijun.Size = New System.Drawing.Size(328, 148)
        Me.pnlUriageKijun.TabIndex = 10
        '
        'txtKuriireLimitUriageKijunLimitGakuNoteBunshi
        '
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Location = New System.Drawing.Point(127, 105)
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Name = "txtKuriireLimitUriageKijunLimitGakuNoteBunshi"
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.ReadOnly = True
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Size = New System.Drawing.Size(18, 15)
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.TabIndex = 0
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.TabStop = False
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi.Value = Nothing
        '
        'lblKuriireLimitUriageKijunLimitGakuNoteBumbo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.Appearance = Appearance8
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.Location = New System.Drawing.Point(123, 126)
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.Name = "lblKuriireLimitUriageKijunLimitGakuNoteBumbo"
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.Size = New System.Drawing.Size(27, 19)
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.TabIndex = 1116
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.Text = "10"
        Me.lblKuriireLimitUriageKijunLimitGakuNoteBumbo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimitUriageKijunLimitGaku
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUriageKijunLimitGaku.Appearance = Appearance9
        Me.lblKuriireLimitUriageKijunLimitGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUriageKijunLimitGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUriageKijunLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUriageKijunLimitGaku.JustifyFull = True
        Me.lblKuriireLimitUriageKijunLimitGaku.JustifyPaddingLeft = 7
        Me.lblKuriireLimitUriageKijunLimitGaku.JustifyPaddingRight = 7
        Me.lblKuriireLimitUriageKijunLimitGaku.Location = New System.Drawing.Point(1, 76)
        Me.lblKuriireLimitUriageKijunLimitGaku.Name = "lblKuriireLimitUriageKijunLimitGaku"
        Me.lblKuriireLimitUriageKijunLimitGaku.Size = New System.Drawing.Size(156, 34)
        Me.lblKuriireLimitUriageKijunLimitGaku.TabIndex = 3
        Me.lblKuriireLimitUriageKijunLimitGaku.Text = "繰入限度額"
        Me.lblKuriireLimitUriageKijunLimitGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtKuriireLimitUriageKijunLimitGaku
        '
        Me.txtKuriireLimitUriageKijunLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUriageKijunLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUriageKijunLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitUriageKijunLimitGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitUriageKijunLimitGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUriageKijunLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitUriageKijunLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUriageKijunLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitUriageKijunLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitUriageKijunLimitGaku.Location = New System.Drawing.Point(188, 100)
        Me.txtKuriireLimitUriageKijunLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitUriageKijunLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitUriageKijunLimitGaku.Name = "txtKuriireLimitUriageKijunLimitGaku"
        Me.txtKuriireLimitUriageKijunLimitGaku.ReadOnly = True
        Me.txtKuriireLimitUriageKijunLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitUriageKijunLimitGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtKuriireLimitUriageKijunLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUriageKijunLimitGaku.TabIndex = 0
        Me.txtKuriireLimitUriageKijunLimitGaku.TabStop = False
        Me.txtKuriireLimitUriageKijunLimitGaku.Value = Nothing
        '
        'linKuriireLimitUriageKijunLimitGakuNoteDivide
        '
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide.Location = New System.Drawing.Point(121, 123)
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide.Name = "linKuriireLimitUriageKijunLimitGakuNoteDivide"
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide.Size = New System.Drawing.Size(29, 1)
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide.TabIndex = 65
        Me.linKuriireLimitUriageKijunLimitGakuNoteDivide.TabStop = False
        '
        'txtKuriireLimitUriageKijunTotal
        '
        Me.txtKuriireLimitUriageKijunTotal.BackColor = System.Drawing.Color.White
        Me.txtKuriireLimitUriageKijunTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUriageKijunTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitUriageKijunTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitUriageKijunTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriireLimitUriageKijunTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUriageKijunTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitUriageKijunTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriireLimitUriageKijunTotal.Location = New System.Drawing.Point(188, 30)
        Me.txtKuriireLimitUriageKijunTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitUriageKijunTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitUriageKijunTotal.Name = "txtKuriireLimitUriageKijunTotal"
        Me.txtKuriireLimitUriageKijunTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitUriageKijunTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtKuriireLimitUriageKijunTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUriageKijunTotal.TabIndex = 0
        Me.txtKuriireLimitUriageKijunTotal.Value = Nothing
        '
        'lblKuriireLimitUriageKijunLimitGakuNote
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUriageKijunLimitGakuNote.Appearance = Appearance10
        Me.lblKuriireLimitUriageKijunLimitGakuNote.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUriageKijunLimitGakuNote.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUriageKijunLimitGakuNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUriageKijunLimitGakuNote.Location = New System.Drawing.Point(6, 109)
        Me.lblKuriireLimitUriageKijunLimitGakuNote.Name = "lblKuriireLimitUriageKijunLimitGakuNote"
        Me.lblKuriireLimitUriageKijunLimitGakuNote.Size = New System.Drawing.Size(118, 30)
        Me.lblKuriireLimitUriageKijunLimitGakuNote.TabIndex = 4
        Me.lblKuriireLimitUriageKijunLimitGakuNote.Text = "(11)×(3)×(7)×"
        Me.lblKuriireLimitUriageKijunLimitGakuNote.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimitUriageKijunLimitGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUriageKijunLimitGakuNo.Appearance = Appearance11
        Me.lblKuriireLimitUriageKijunLimitGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUriageKijunLimitGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUriageKijunLimitGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUriageKijunLimitGakuNo.Location = New System.Drawing.Point(156, 78)
        Me.lblKuriireLimitUriageKijunLimitGakuNo.Name = "lblKuriireLimitUriageKijunLimitGakuNo"
        Me.lblKuriireLimitUriageKijunLimitGakuNo.Size = New System.Drawing.Size(24, 68)
        Me.lblKuriireLimitUriageKijunLimitGakuNo.TabIndex = 6
        Me.lblKuriireLimitUriageKijunLimitGakuNo.Text = "12"
        '
        'lblKuriireLimitUriageKijunTotalNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUriageKijunTotalNo.Appearance = Appearance12
        Me.lblKuriireLimitUriageKijunTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUriageKijunTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUriageKijunTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUriageKijunTotalNo.Location = New System.Drawing.Point(156, 4)
        Me.lblKuriireLimitUriageKijunTotalNo.Name = "lblKuriireLimitUriageKijunTotalNo"
        Me.lblKuriireLimitUriageKijunTotalNo.Size = New System.Drawing.Size(24, 68)
        Me.lblKuriireLimitUriageKijunTotalNo.TabIndex = 5
        Me.lblKuriireLimitUriageKijunTotalNo.Text = "11"
        '
        'lblKuriireLimitUriageKijunTotal
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUriageKijunTotal.Appearance = Appearance13
        Me.lblKuriireLimitUriageKijunTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUriageKijunTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUriageKijunTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUriageKijunTotal.Location = New System.Drawing.Point(8, 4)
        Me.lblKuriireLimitUriageKijunTotal.Name = "lblKuriireLimitUriageKijunTotal"
        Me.lblKuriireLimitUriageKijunTotal.Size = New System.Drawing.Size(148, 68)
        Me.lblKuriireLimitUriageKijunTotal.TabIndex = 2
        Me.lblKuriireLimitUriageKijunTotal.Text = "当期末以前２月間の対象事業に係る棚卸資産の総売上高"
        Me.lblKuriireLimitUriageKijunTotal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'pnlUrikakeKijun
        '
        Me.pnlUrikakeKijun.Controls.Add(Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi)
        Me.pnlUrikakeKijun.Controls.Add(Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo)
        Me.pnlUrikakeKijun.Controls.Add(Me.txtKuriireLimitUrikakeKijunLimitGaku)
        Me.pnlUrikakeKijun.Controls.Add(Me.lblKuriireLimitUrikakeKijunLimitGaku)
        Me.pnlUrikakeKijun.Controls.Add(Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide)
        Me.pnlUrikakeKijun.Controls.Add(Me.lblKuriireLimitUrikakeKijunLimitGakuNo)
        Me.pnlUrikakeKijun.Controls.Add(Me.lblKuriireLimitUrikakeKijunLimitGakuNote)
        Me.pnlUrikakeKijun.Controls.Add(Me.txtKuriireLimitUrikakeKijunTotal)
        Me.pnlUrikakeKijun.Controls.Add(Me.lblKuriireLimitUrikakeKijunTotalNo)
        Me.pnlUrikakeKijun.Controls.Add(Me.lblKuriireLimitUrikakeKijunTotal)
        Me.pnlUrikakeKijun.Location = New System.Drawing.Point(444, 102)
        Me.pnlUrikakeKijun.Name = "pnlUrikakeKijun"
        Me.pnlUrikakeKijun.Size = New System.Drawing.Size(328, 148)
        Me.pnlUrikakeKijun.TabIndex = 9
        '
        'txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi
        '
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Location = New System.Drawing.Point(126, 106)
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Name = "txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi"
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.ReadOnly = True
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Size = New System.Drawing.Size(18, 15)
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.TabIndex = 0
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.TabStop = False
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi.Value = Nothing
        '
        'lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.Appearance = Appearance14
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.Location = New System.Drawing.Point(122, 127)
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.Name = "lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.Size = New System.Drawing.Size(27, 19)
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.TabIndex = 66
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.Text = "10"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtKuriireLimitUrikakeKijunLimitGaku
        '
        Me.txtKuriireLimitUrikakeKijunLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUrikakeKijunLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUrikakeKijunLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitUrikakeKijunLimitGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitUrikakeKijunLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitUrikakeKijunLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Location = New System.Drawing.Point(188, 100)
        Me.txtKuriireLimitUrikakeKijunLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitUrikakeKijunLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Name = "txtKuriireLimitUrikakeKijunLimitGaku"
        Me.txtKuriireLimitUrikakeKijunLimitGaku.ReadOnly = True
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUrikakeKijunLimitGaku.TabIndex = 0
        Me.txtKuriireLimitUrikakeKijunLimitGaku.TabStop = False
        Me.txtKuriireLimitUrikakeKijunLimitGaku.Value = Nothing
        '
        'lblKuriireLimitUrikakeKijunLimitGaku
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUrikakeKijunLimitGaku.Appearance = Appearance15
        Me.lblKuriireLimitUrikakeKijunLimitGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUrikakeKijunLimitGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUrikakeKijunLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUrikakeKijunLimitGaku.JustifyFull = True
        Me.lblKuriireLimitUrikakeKijunLimitGaku.JustifyPaddingLeft = 7
        Me.lblKuriireLimitUrikakeKijunLimitGaku.JustifyPaddingRight = 7
        Me.lblKuriireLimitUrikakeKijunLimitGaku.Location = New System.Drawing.Point(1, 78)
        Me.lblKuriireLimitUrikakeKijunLimitGaku.Name = "lblKuriireLimitUrikakeKijunLimitGaku"
        Me.lblKuriireLimitUrikakeKijunLimitGaku.Size = New System.Drawing.Size(156, 34)
        Me.lblKuriireLimitUrikakeKijunLimitGaku.TabIndex = 3
        Me.lblKuriireLimitUrikakeKijunLimitGaku.Text = "繰入限度額"
        Me.lblKuriireLimitUrikakeKijunLimitGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'linKuriireLimitUrikakeKijunLimitGakuNoteDivide
        '
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide.Location = New System.Drawing.Point(121, 125)
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide.Name = "linKuriireLimitUrikakeKijunLimitGakuNoteDivide"
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide.Size = New System.Drawing.Size(29, 1)
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide.TabIndex = 65
        Me.linKuriireLimitUrikakeKijunLimitGakuNoteDivide.TabStop = False
        '
        'lblKuriireLimitUrikakeKijunLimitGakuNo
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.Appearance = Appearance16
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.Location = New System.Drawing.Point(156, 78)
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.Name = "lblKuriireLimitUrikakeKijunLimitGakuNo"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.Size = New System.Drawing.Size(24, 66)
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.TabIndex = 6
        Me.lblKuriireLimitUrikakeKijunLimitGakuNo.Text = "10"
        '
        'lblKuriireLimitUrikakeKijunLimitGakuNote
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.Appearance = Appearance17
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.Location = New System.Drawing.Point(6, 113)
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.Name = "lblKuriireLimitUrikakeKijunLimitGakuNote"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.Size = New System.Drawing.Size(118, 28)
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.TabIndex = 4
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.Text = "(9)×(3)×(7)×"
        Me.lblKuriireLimitUrikakeKijunLimitGakuNote.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtKuriireLimitUrikakeKijunTotal
        '
        Me.txtKuriireLimitUrikakeKijunTotal.BackColor = System.Drawing.Color.White
        Me.txtKuriireLimitUrikakeKijunTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitUrikakeKijunTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitUrikakeKijunTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitUrikakeKijunTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriireLimitUrikakeKijunTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUrikakeKijunTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitUrikakeKijunTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriireLimitUrikakeKijunTotal.Location = New System.Drawing.Point(188, 30)
        Me.txtKuriireLimitUrikakeKijunTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitUrikakeKijunTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitUrikakeKijunTotal.Name = "txtKuriireLimitUrikakeKijunTotal"
        Me.txtKuriireLimitUrikakeKijunTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitUrikakeKijunTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtKuriireLimitUrikakeKijunTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitUrikakeKijunTotal.TabIndex = 0
        Me.txtKuriireLimitUrikakeKijunTotal.Value = Nothing
        '
        'lblKuriireLimitUrikakeKijunTotalNo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUrikakeKijunTotalNo.Appearance = Appearance18
        Me.lblKuriireLimitUrikakeKijunTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUrikakeKijunTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUrikakeKijunTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUrikakeKijunTotalNo.Location = New System.Drawing.Point(156, 4)
        Me.lblKuriireLimitUrikakeKijunTotalNo.Name = "lblKuriireLimitUrikakeKijunTotalNo"
        Me.lblKuriireLimitUrikakeKijunTotalNo.Size = New System.Drawing.Size(24, 68)
        Me.lblKuriireLimitUrikakeKijunTotalNo.TabIndex = 5
        Me.lblKuriireLimitUrikakeKijunTotalNo.Text = "9"
        '
        'lblKuriireLimitUrikakeKijunTotal
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitUrikakeKijunTotal.Appearance = Appearance19
        Me.lblKuriireLimitUrikakeKijunTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitUrikakeKijunTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitUrikakeKijunTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitUrikakeKijunTotal.Location = New System.Drawing.Point(8, 4)
        Me.lblKuriireLimitUrikakeKijunTotal.Name = "lblKuriireLimitUrikakeKijunTotal"
        Me.lblKuriireLimitUrikakeKijunTotal.Size = New System.Drawing.Size(148, 68)
        Me.lblKuriireLimitUrikakeKijunTotal.TabIndex = 2
        Me.lblKuriireLimitUrikakeKijunTotal.Text = "当期末における対象事業に係る売掛金の合計額"
        Me.lblKuriireLimitUrikakeKijunTotal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtBaibaiRiekiRitsu
        '
        Me.txtBaibaiRiekiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBaibaiRiekiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBaibaiRiekiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtBaibaiRiekiRitsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaibaiRiekiRitsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBaibaiRiekiRitsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtBaibaiRiekiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "0.000", "")
        Me.txtBaibaiRiekiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiRiekiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBaibaiRiekiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "0.000", "")
        Me.txtBaibaiRiekiRitsu.Location = New System.Drawing.Point(288, 432)
        Me.txtBaibaiRiekiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtBaibaiRiekiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBaibaiRiekiRitsu.Name = "txtBaibaiRiekiRitsu"
        Me.txtBaibaiRiekiRitsu.ReadOnly = True
        Me.txtBaibaiRiekiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBaibaiRiekiRitsu.Size = New System.Drawing.Size(52, 20)
        Me.txtBaibaiRiekiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiRiekiRitsu.TabIndex = 0
        Me.txtBaibaiRiekiRitsu.TabStop = False
        Me.txtBaibaiRiekiRitsu.Value = Nothing
        '
        'txtKuriireLimitChokaGaku
        '
        Me.txtKuriireLimitChokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitChokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitChokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtKuriireLimitChokaGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitChokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitChokaGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKuriireLimitChokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitChokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitChokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitChokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitChokaGaku.Location = New System.Drawing.Point(632, 428)
        Me.txtKuriireLimitChokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitChokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitChokaGaku.Name = "txtKuriireLimitChokaGaku"
        Me.txtKuriireLimitChokaGaku.ReadOnly = True
        Me.txtKuriireLimitChokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriireLimitChokaGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtKuriireLimitChokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitChokaGaku.TabIndex = 0
        Me.txtKuriireLimitChokaGaku.TabStop = False
        Me.txtKuriireLimitChokaGaku.Value = Nothing
        '
        'txtHempinRitsu
        '
        Me.txtHempinRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHempinRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHempinRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtHempinRitsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHempinRitsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHempinRitsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHempinRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "0.000", "")
        Me.txtHempinRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHempinRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHempinRitsu.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "0.000", "")
        Me.txtHempinRitsu.Location = New System.Drawing.Point(288, 178)
        Me.txtHempinRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtHempinRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHempinRitsu.Name = "txtHempinRitsu"
        Me.txtHempinRitsu.ReadOnly = True
        Me.txtHempinRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHempinRitsu.Size = New System.Drawing.Size(52, 20)
        Me.txtHempinRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHempinRitsu.TabIndex = 0
        Me.txtHempinRitsu.TabStop = False
        Me.txtHempinRitsu.Value = Nothing
        '
        'txtTokiKuriireGaku
        '
        Me.txtTokiKuriireGaku.BackColor = System.Drawing.Color.White
        Me.txtTokiKuriireGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKuriireGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtTokiKuriireGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKuriireGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiKuriireGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKuriireGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKuriireGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKuriireGaku.Location = New System.Drawing.Point(632, 54)
        Me.txtTokiKuriireGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKuriireGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKuriireGaku.Name = "txtTokiKuriireGaku"
        Me.txtTokiKuriireGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKuriireGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtTokiKuriireGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKuriireGaku.TabIndex = 5
        Me.txtTokiKuriireGaku.Value = Nothing
        '
        'txtBaibaiUriageGenka
        '
        Me.txtBaibaiUriageGenka.BackColor = System.Drawing.Color.White
        Me.txtBaibaiUriageGenka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBaibaiUriageGenka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtBaibaiUriageGenka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaibaiUriageGenka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtBaibaiUriageGenka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtBaibaiUriageGenka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBaibaiUriageGenka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtBaibaiUriageGenka.Location = New System.Drawing.Point(252, 306)
        Me.txtBaibaiUriageGenka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBaibaiUriageGenka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBaibaiUriageGenka.Name = "txtBaibaiUriageGenka"
        Me.txtBaibaiUriageGenka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBaibaiUriageGenka.Size = New System.Drawing.Size(132, 20)
        Me.txtBaibaiUriageGenka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiUriageGenka.TabIndex = 4
        Me.txtBaibaiUriageGenka.Value = Nothing
        '
        'txtBaibaiUriageDaka
        '
        Me.txtBaibaiUriageDaka.BackColor = System.Drawing.Color.White
        Me.txtBaibaiUriageDaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBaibaiUriageDaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtBaibaiUriageDaka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaibaiUriageDaka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtBaibaiUriageDaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtBaibaiUriageDaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiUriageDaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBaibaiUriageDaka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtBaibaiUriageDaka.Location = New System.Drawing.Point(252, 242)
        Me.txtBaibaiUriageDaka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBaibaiUriageDaka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBaibaiUriageDaka.Name = "txtBaibaiUriageDaka"
        Me.txtBaibaiUriageDaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBaibaiUriageDaka.Size = New System.Drawing.Size(132, 20)
        Me.txtBaibaiUriageDaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiUriageDaka.TabIndex = 3
        Me.txtBaibaiUriageDaka.Value = Nothing
        '
        'txtHempinBaibaiTotal
        '
        Me.txtHempinBaibaiTotal.BackColor = System.Drawing.Color.White
        Me.txtHempinBaibaiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHempinBaibaiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtHempinBaibaiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHempinBaibaiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHempinBaibaiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHempinBaibaiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHempinBaibaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHempinBaibaiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHempinBaibaiTotal.Location = New System.Drawing.Point(252, 114)
        Me.txtHempinBaibaiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHempinBaibaiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHempinBaibaiTotal.Name = "txtHempinBaibaiTotal"
        Me.txtHempinBaibaiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHempinBaibaiTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtHempinBaibaiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHempinBaibaiTotal.TabIndex = 2
        Me.txtHempinBaibaiTotal.Value = Nothing
        '
        'lblKuriireLimitChokaGakuNote
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitChokaGakuNote.Appearance = Appearance20
        Me.lblKuriireLimitChokaGakuNote.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitChokaGakuNote.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitChokaGakuNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitChokaGakuNote.Location = New System.Drawing.Point(400, 442)
        Me.lblKuriireLimitChokaGakuNote.Name = "lblKuriireLimitChokaGakuNote"
        Me.lblKuriireLimitChokaGakuNote.Size = New System.Drawing.Size(196, 32)
        Me.lblKuriireLimitChokaGakuNote.TabIndex = 32
        Me.lblKuriireLimitChokaGakuNote.Text = "(8) － ((10)又は(12))"
        Me.lblKuriireLimitChokaGakuNote.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblUriageKijun
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblUriageKijun.Appearance = Appearance21
        Me.lblUriageKijun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUriageKijun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUriageKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageKijun.Location = New System.Drawing.Point(424, 254)
        Me.lblUriageKijun.Name = "lblUriageKijun"
        Me.lblUriageKijun.Size = New System.Drawing.Size(20, 142)
        Me.lblUriageKijun.TabIndex = 30
        Me.lblUriageKijun.Text = "売上高基準による場合"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(420, 102)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 296)
        Me.JalnorexLine12.TabIndex = 39
        Me.JalnorexLine12.TabStop = False
        '
        'lblKuriireLimitChokaGakuNo
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitChokaGakuNo.Appearance = Appearance22
        Me.lblKuriireLimitChokaGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitChokaGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitChokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitChokaGakuNo.Location = New System.Drawing.Point(600, 402)
        Me.lblKuriireLimitChokaGakuNo.Name = "lblKuriireLimitChokaGakuNo"
        Me.lblKuriireLimitChokaGakuNo.Size = New System.Drawing.Size(24, 72)
        Me.lblKuriireLimitChokaGakuNo.TabIndex = 33
        Me.lblKuriireLimitChokaGakuNo.Text = "13"
        '
        'lblKuriireLimitChokaGaku
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitChokaGaku.Appearance = Appearance23
        Me.lblKuriireLimitChokaGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitChokaGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitChokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitChokaGaku.JustifyFull = True
        Me.lblKuriireLimitChokaGaku.Location = New System.Drawing.Point(400, 402)
        Me.lblKuriireLimitChokaGaku.Name = "lblKuriireLimitChokaGaku"
        Me.lblKuriireLimitChokaGaku.Size = New System.Drawing.Size(196, 38)
        Me.lblKuriireLimitChokaGaku.TabIndex = 31
        Me.lblKuriireLimitChokaGaku.Text = "繰入限度超過額"
        Me.lblKuriireLimitChokaGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKuriireGakuNo
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTokiKuriireGakuNo.Appearance = Appearance24
        Me.lblTokiKuriireGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKuriireGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKuriireGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKuriireGakuNo.Location = New System.Drawing.Point(600, 32)
        Me.lblTokiKuriireGakuNo.Name = "lblTokiKuriireGakuNo"
        Me.lblTokiKuriireGakuNo.Size = New System.Drawing.Size(24, 68)
        Me.lblTokiKuriireGakuNo.TabIndex = 27
        Me.lblTokiKuriireGakuNo.Text = "8"
        '
        'lblUrikakeKijun
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblUrikakeKijun.Appearance = Appearance25
        Me.lblUrikakeKijun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUrikakeKijun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUrikakeKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrikakeKijun.Location = New System.Drawing.Point(424, 106)
        Me.lblUrikakeKijun.Name = "lblUrikakeKijun"
        Me.lblUrikakeKijun.Size = New System.Drawing.Size(20, 142)
        Me.lblUrikakeKijun.TabIndex = 0
        Me.lblUrikakeKijun.Text = "売掛金基準による場合"
        '
        'lblTokiKuriireGaku
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTokiKuriireGaku.Appearance = Appearance26
        Me.lblTokiKuriireGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKuriireGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKuriireGaku.JustifyFull = True
        Me.lblTokiKuriireGaku.Location = New System.Drawing.Point(400, 32)
        Me.lblTokiKuriireGaku.Name = "lblTokiKuriireGaku"
        Me.lblTokiKuriireGaku.Size = New System.Drawing.Size(200, 68)
        Me.lblTokiKuriireGaku.TabIndex = 26
        Me.lblTokiKuriireGaku.Text = "当期繰入額"
        Me.lblTokiKuriireGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimit
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKuriireLimit.Appearance = Appearance27
        Me.lblKuriireLimit.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimit.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimit.Location = New System.Drawing.Point(398, 106)
        Me.lblKuriireLimit.Name = "lblKuriireLimit"
        Me.lblKuriireLimit.Size = New System.Drawing.Size(20, 290)
        Me.lblKuriireLimit.TabIndex = 59
        Me.lblKuriireLimit.Text = "繰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "限" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'lblBaibaiRieki
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblBaibaiRieki.Appearance = Appearance28
        Me.lblBaibaiRieki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiRieki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiRieki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiRieki.Location = New System.Drawing.Point(8, 224)
        Me.lblBaibaiRieki.Name = "lblBaibaiRieki"
        Me.lblBaibaiRieki.Size = New System.Drawing.Size(20, 250)
        Me.lblBaibaiRieki.TabIndex = 57
        Me.lblBaibaiRieki.Text = "売買利益率の計算"
        '
        'lblBaibaiRiekiRitsu
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblBaibaiRiekiRitsu.Appearance = Appearance29
        Me.lblBaibaiRiekiRitsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiRiekiRitsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiRiekiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiRiekiRitsu.Location = New System.Drawing.Point(40, 416)
        Me.lblBaibaiRiekiRitsu.Name = "lblBaibaiRiekiRitsu"
        Me.lblBaibaiRiekiRitsu.Size = New System.Drawing.Size(108, 58)
        Me.lblBaibaiRiekiRitsu.TabIndex = 24
        Me.lblBaibaiRiekiRitsu.Text = "売 買 利 益 率"
        '
        'lblBaibaiSashihikiRieki
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblBaibaiSashihikiRieki.Appearance = Appearance30
        Me.lblBaibaiSashihikiRieki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiSashihikiRieki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiSashihikiRieki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiSashihikiRieki.Location = New System.Drawing.Point(40, 352)
        Me.lblBaibaiSashihikiRieki.Name = "lblBaibaiSashihikiRieki"
        Me.lblBaibaiSashihikiRieki.Size = New System.Drawing.Size(180, 58)
        Me.lblBaibaiSashihikiRieki.TabIndex = 22
        Me.lblBaibaiSashihikiRieki.Text = "差引利益の額 (4) － (5)"
        '
        'lblBaibaiUriageGenka
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblBaibaiUriageGenka.Appearance = Appearance31
        Me.lblBaibaiUriageGenka.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiUriageGenka.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiUriageGenka.Location = New System.Drawing.Point(40, 288)
        Me.lblBaibaiUriageGenka.Name = "lblBaibaiUriageGenka"
        Me.lblBaibaiUriageGenka.Size = New System.Drawing.Size(180, 58)
        Me.lblBaibaiUriageGenka.TabIndex = 20
        Me.lblBaibaiUriageGenka.Text = "同上に係る売上原価と販売手数料の合計額"
        '
        'lblBaibaiUriageDaka
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblBaibaiUriageDaka.Appearance = Appearance32
        Me.lblBaibaiUriageDaka.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiUriageDaka.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiUriageDaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiUriageDaka.Location = New System.Drawing.Point(40, 224)
        Me.lblBaibaiUriageDaka.Name = "lblBaibaiUriageDaka"
        Me.lblBaibaiUriageDaka.Size = New System.Drawing.Size(180, 58)
        Me.lblBaibaiUriageDaka.TabIndex = 18
        Me.lblBaibaiUriageDaka.Text = "当期の対象事業に係る棚卸資産の純売上高"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(32, 26)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 450)
        Me.JalnorexLine3.TabIndex = 55
        Me.JalnorexLine3.TabStop = False
        '
        'lblBaibaiRiekiRitsuNo
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblBaibaiRiekiRitsuNo.Appearance = Appearance33
        Me.lblBaibaiRiekiRitsuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiRiekiRitsuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiRiekiRitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiRiekiRitsuNo.Location = New System.Drawing.Point(224, 416)
        Me.lblBaibaiRiekiRitsuNo.Name = "lblBaibaiRiekiRitsuNo"
        Me.lblBaibaiRiekiRitsuNo.Size = New System.Drawing.Size(20, 58)
        Me.lblBaibaiRiekiRitsuNo.TabIndex = 25
        Me.lblBaibaiRiekiRitsuNo.Text = "7"
        '
        'lblBaibaiSashihikiRiekiNo
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblBaibaiSashihikiRiekiNo.Appearance = Appearance34
        Me.lblBaibaiSashihikiRiekiNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiSashihikiRiekiNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiSashihikiRiekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiSashihikiRiekiNo.Location = New System.Drawing.Point(224, 352)
        Me.lblBaibaiSashihikiRiekiNo.Name = "lblBaibaiSashihikiRiekiNo"
        Me.lblBaibaiSashihikiRiekiNo.Size = New System.Drawing.Size(20, 58)
        Me.lblBaibaiSashihikiRiekiNo.TabIndex = 23
        Me.lblBaibaiSashihikiRiekiNo.Text = "6"
        '
        'lblBaibaiUriageGenkaNo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblBaibaiUriageGenkaNo.Appearance = Appearance35
        Me.lblBaibaiUriageGenkaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiUriageGenkaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiUriageGenkaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiUriageGenkaNo.Location = New System.Drawing.Point(224, 288)
        Me.lblBaibaiUriageGenkaNo.Name = "lblBaibaiUriageGenkaNo"
        Me.lblBaibaiUriageGenkaNo.Size = New System.Drawing.Size(20, 58)
        Me.lblBaibaiUriageGenkaNo.TabIndex = 21
        Me.lblBaibaiUriageGenkaNo.Text = "5"
        '
        'lblBaibaiUriageDakaNo
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblBaibaiUriageDakaNo.Appearance = Appearance36
        Me.lblBaibaiUriageDakaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBaibaiUriageDakaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBaibaiUriageDakaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBaibaiUriageDakaNo.Location = New System.Drawing.Point(224, 224)
        Me.lblBaibaiUriageDakaNo.Name = "lblBaibaiUriageDakaNo"
        Me.lblBaibaiUriageDakaNo.Size = New System.Drawing.Size(20, 58)
        Me.lblBaibaiUriageDakaNo.TabIndex = 19
        Me.lblBaibaiUriageDakaNo.Text = "4"
        '
        'lblHempinRitsuNo
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblHempinRitsuNo.Appearance = Appearance37
        Me.lblHempinRitsuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinRitsuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinRitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinRitsuNo.Location = New System.Drawing.Point(224, 160)
        Me.lblHempinRitsuNo.Name = "lblHempinRitsuNo"
        Me.lblHempinRitsuNo.Size = New System.Drawing.Size(20, 58)
        Me.lblHempinRitsuNo.TabIndex = 17
        Me.lblHempinRitsuNo.Text = "3"
        '
        'lblHempinBaibaiTotalNo
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblHempinBaibaiTotalNo.Appearance = Appearance38
        Me.lblHempinBaibaiTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinBaibaiTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinBaibaiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinBaibaiTotalNo.Location = New System.Drawing.Point(224, 96)
        Me.lblHempinBaibaiTotalNo.Name = "lblHempinBaibaiTotalNo"
        Me.lblHempinBaibaiTotalNo.Size = New System.Drawing.Size(20, 58)
        Me.lblHempinBaibaiTotalNo.TabIndex = 15
        Me.lblHempinBaibaiTotalNo.Text = "2"
        '
        'lblHempinRitsu
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblHempinRitsu.Appearance = Appearance39
        Me.lblHempinRitsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinRitsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinRitsu.Location = New System.Drawing.Point(40, 160)
        Me.lblHempinRitsu.Name = "lblHempinRitsu"
        Me.lblHempinRitsu.Size = New System.Drawing.Size(180, 58)
        Me.lblHempinRitsu.TabIndex = 16
        Me.lblHempinRitsu.Text = "返" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "品" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "率"
        '
        'lblHempin
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblHempin.Appearance = Appearance40
        Me.lblHempin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempin.Location = New System.Drawing.Point(8, 32)
        Me.lblHempin.Name = "lblHempin"
        Me.lblHempin.Size = New System.Drawing.Size(20, 186)
        Me.lblHempin.TabIndex = 58
        Me.lblHempin.Text = "返品率の計算"
        '
        'lblHempinBaibaiTotal
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblHempinBaibaiTotal.Appearance = Appearance41
        Me.lblHempinBaibaiTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinBaibaiTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinBaibaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinBaibaiTotal.Location = New System.Drawing.Point(40, 96)
        Me.lblHempinBaibaiTotal.Name = "lblHempinBaibaiTotal"
        Me.lblHempinBaibaiTotal.Size = New System.Drawing.Size(180, 58)
        Me.lblHempinBaibaiTotal.TabIndex = 14
        Me.lblHempinBaibaiTotal.Text = "当期及び当期前１年以内に開始した各期の対象事業に係る棚卸資産の買戻しの額の合計額"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(220, 26)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 450)
        Me.JalnorexLine21.TabIndex = 36
        Me.JalnorexLine21.TabStop = False
        '
        'lblHempinUriageDakaNo
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblHempinUriageDakaNo.Appearance = Appearance42
        Me.lblHempinUriageDakaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinUriageDakaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinUriageDakaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinUriageDakaNo.Location = New System.Drawing.Point(220, 32)
        Me.lblHempinUriageDakaNo.Name = "lblHempinUriageDakaNo"
        Me.lblHempinUriageDakaNo.Size = New System.Drawing.Size(24, 58)
        Me.lblHempinUriageDakaNo.TabIndex = 13
        Me.lblHempinUriageDakaNo.Text = "1"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(32, 412)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(360, 1)
        Me.JalnorexLine19.TabIndex = 53
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(32, 348)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(360, 1)
        Me.JalnorexLine18.TabIndex = 52
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(32, 284)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(360, 1)
        Me.JalnorexLine17.TabIndex = 51
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 220)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine16.TabIndex = 56
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(32, 156)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(360, 1)
        Me.JalnorexLine15.TabIndex = 46
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(32, 92)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(360, 1)
        Me.JalnorexLine14.TabIndex = 45
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 476)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(773, 2)
        Me.JalnorexLine10.TabIndex = 54
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(772, 26)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 452)
        Me.JalnorexLine23.TabIndex = 43
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(244, 26)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 450)
        Me.JalnorexLine22.TabIndex = 37
        Me.JalnorexLine22.TabStop = False
        '
        'txtBaibaiSashihikiRieki
        '
        Me.txtBaibaiSashihikiRieki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBaibaiSashihikiRieki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBaibaiSashihikiRieki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtBaibaiSashihikiRieki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaibaiSashihikiRieki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBaibaiSashihikiRieki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtBaibaiSashihikiRieki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBaibaiSashihikiRieki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiSashihikiRieki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBaibaiSashihikiRieki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBaibaiSashihikiRieki.Location = New System.Drawing.Point(252, 370)
        Me.txtBaibaiSashihikiRieki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBaibaiSashihikiRieki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBaibaiSashihikiRieki.Name = "txtBaibaiSashihikiRieki"
        Me.txtBaibaiSashihikiRieki.ReadOnly = True
        Me.txtBaibaiSashihikiRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBaibaiSashihikiRieki.Size = New System.Drawing.Size(132, 20)
        Me.txtBaibaiSashihikiRieki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBaibaiSashihikiRieki.TabIndex = 0
        Me.txtBaibaiSashihikiRieki.TabStop = False
        Me.txtBaibaiSashihikiRieki.Value = Nothing
        '
        'lblHempinUriageDaka
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblHempinUriageDaka.Appearance = Appearance43
        Me.lblHempinUriageDaka.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHempinUriageDaka.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHempinUriageDaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHempinUriageDaka.Location = New System.Drawing.Point(40, 32)
        Me.lblHempinUriageDaka.Name = "lblHempinUriageDaka"
        Me.lblHempinUriageDaka.Size = New System.Drawing.Size(180, 58)
        Me.lblHempinUriageDaka.TabIndex = 12
        Me.lblHempinUriageDaka.Text = "当期及び当期前１年以内に開始した各期の対象事業に係る棚卸資産の総売上高"
        Me.lblHempinUriageDaka.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(392, 26)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 450)
        Me.JalnorexLine13.TabIndex = 38
        Me.JalnorexLine13.TabStop = False
        '
        'txtHempinUriageDaka
        '
        Me.txtHempinUriageDaka.BackColor = System.Drawing.Color.White
        Me.txtHempinUriageDaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHempinUriageDaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinimumValue
        Me.txtHempinUriageDaka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHempinUriageDaka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHempinUriageDaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHempinUriageDaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHempinUriageDaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHempinUriageDaka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHempinUriageDaka.Location = New System.Drawing.Point(252, 50)
        Me.txtHempinUriageDaka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHempinUriageDaka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHempinUriageDaka.Name = "txtHempinUriageDaka"
        Me.txtHempinUriageDaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHempinUriageDaka.Size = New System.Drawing.Size(132, 20)
        Me.txtHempinUriageDaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfForm, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHempinUriageDaka.TabIndex = 1
        Me.txtHempinUriageDaka.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 26)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 450)
        Me.JalnorexLine11.TabIndex = 34
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 26)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(772, 2)
        Me.JalnorexLine1.TabIndex = 44
        Me.JalnorexLine1.TabStop = False
        '
        'cboCalcKijun
        '
        Me.cboCalcKijun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalcKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCalcKijun.Format = Nothing
        Me.cboCalcKijun.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "売掛金", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "売上高", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboCalcKijun.Location = New System.Drawing.Point(0, 0)
        Me.cboCalcKijun.Name = "cboCalcKijun"
        Me.cboCalcKijun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboCalcKijun.Size = New System.Drawing.Size(104, 20)
        Me.cboCalcKijun.TabIndex = 0
        Me.cboCalcKijun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboCalcKijun.Value = ""
        '
        'lblPlate
        '
        Me.lblPlate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate.Location = New System.Drawing.Point(0, 0)
        Me.lblPlate.Name = "lblPlate"
        Me.lblPlate.Size = New System.Drawing.Size(774, 26)
        Me.lblPlate.TabIndex = 0
        '
        'lblEn2
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance44
        Me.lblEn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(372, 222)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(20, 18)
        Me.lblEn2.TabIndex = 67
        Me.lblEn2.Text = "円"
        Me.lblEn2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'pnlHojinHenpinChoseiSonSannyu2
        '
        Me.pnlHojinHenpinChoseiSonSannyu2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHojinHenpinChoseiSonSannyu2.AutoScroll = True
        Me.pnlHojinHenpinChoseiSonSannyu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlHojinHenpinChoseiSonSannyu2.Location = New System.Drawing.Point(4, 32)
        Me.pnlHojinHenpinChoseiSonSannyu2.Name = "pnlHojinHenpinChoseiSonSannyu2"
        Me.pnlHojinHenpinChoseiSonSannyu2.Size = New System.Drawing.Size(774, 478)
        Me.pnlHojinHenpinChoseiSonSannyu2.TabIndex = 4
        '
        'frmHtsB11x02
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlHojinHenpinChoseiSonSannyu1)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlHojinHenpinChoseiSonSannyu2)
        Me.Name = "frmHtsB11x02"
        Me.ReportClassName = New String() {"HtsB11x02Edit"}
        Me.Controls.SetChildIndex(Me.pnlHojinHenpinChoseiSonSannyu2, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHojinHenpinChoseiSonSannyu1, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlHojinHenpinChoseiSonSannyu1.ResumeLayout(False)
        Me.pnlUriageKijun.ResumeLayout(False)
        CType(Me.txtKuriireLimitUriageKijunLimitGakuNoteBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitUriageKijunLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitUriageKijunTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUrikakeKijun.ResumeLayout(False)
        CType(Me.txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitUrikakeKijunLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitUrikakeKijunTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaibaiRiekiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitChokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHempinRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKuriireGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaibaiUriageGenka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaibaiUriageDaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHempinBaibaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaibaiSashihikiRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHempinUriageDaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCalcKijun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
