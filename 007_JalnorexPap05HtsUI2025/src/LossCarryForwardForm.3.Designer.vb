Option Explicit On

Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKimatsuIkkatsuTotalTo1203314 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireGendogakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKakkoUe = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKakkoShita = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKuriireKashidaoreJissekiRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKuriireLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblSaikenKojoTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlIkkatsuHyokaKinsenSaikenMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.dgdIkkatsuHyokaKinsenSaikenMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSaikenKojoTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSaikenKojoRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSaikenKojoRate4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaikenKojoRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSaikenKojoRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaikenKojoRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSaikenKojoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSaikenKojoTotalTo1203312 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaikenKojoTotalTo1203311 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSaikenKojoTotalTo120331 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSaikenKojoTotalTo120331No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKimatsuIkkatsuTotalTo1203313 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuIkkatsuTotalTo1203312 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHisaikengakuKeisanMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblIkkatsuHyokaKinsenSaikenMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKuriireLimitChokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKuriireLimitChokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitChokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHoteiKuriireRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHoteiKuriireRitsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojogoKimatsuIkkatsuChoboTotal4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojogoKimatsuIkkatsuChoboTotal3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojogoKimatsuIkkatsuChoboTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojogoKimatsuIkkatsuChoboTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojogoKimatsuIkkatsuChoboTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHoteiKuriireRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireKashidaoreJissekiRitsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireKashidaoreJissekiRitsu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKimatsuIkkatsuChoboTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKimatsuIkkatsuChoboTotal3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuIkkatsuChoboTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuIkkatsuChoboTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToukiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKuriireLimitChokaGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.RowNumberLabel6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.RowNumberLabel5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.RowNumberLabel4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.RowNumberLabel3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.RowNumberLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.RowNumberLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtToukiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashidaoreJissekiRitsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKashidaoreJissekiRitsu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKashidaoreJissekiRitsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashidaoreJissekiRitsu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashidaoreJissekiRitsuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtBefore3YearsJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtBefore3YearsKashidaoreSonshitsuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtBefore3YearsKashidaoreSonshitsuNi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuRo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtBefore3YearsKashidaoreSonshitsuRo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtBefore3YearsKashidaoreSonshitsuI = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblBefore3YearsKashidaoreSonshitsuINo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblEn4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsJigyoNendoNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashidaoreJissekiRitsuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKimatsuIkkatsuTotalTo120331 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblBefore3YearsKashidaoreSonshitsuI1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuI2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaikenKojoTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaikenKojoRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuIkkatsuTotalTo120331No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKashidaoreSonshitsuNi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashidaoreJissekiRitsu4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.pnlShoriSelect = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.cboShoriKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.lblShoriKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.guiKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.SuspendLayout()
        CType(Me.txtBefore3YearsKimatsuIkkatsuChoboTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireKashidaoreJissekiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlIkkatsuHyokaKinsenSaikenMeisai.SuspendLayout()
        CType(Me.dgdIkkatsuHyokaKinsenSaikenMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaikenKojoRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaikenKojoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaikenKojoTotalTo120331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitChokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoteiKuriireRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojogoKimatsuIkkatsuChoboTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuIkkatsuChoboTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiKuriireGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashidaoreJissekiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuNi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuRo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuIkkatsuTotalTo120331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlShoriSelect.SuspendLayout()
        CType(Me.cboShoriKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.btnAffirmation.TabIndex = 3
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(580, 21)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "別表十一(一の二)　一括評価金銭債権に係る貸倒引当金の損金算入に関する明細書"
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.AutoScroll = True
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuTotalTo1203314)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireGendogakuKeisan)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine42)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKimatsuIkkatsuChoboTotal)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKakkoUe)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKakkoShita)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKuriireKashidaoreJissekiRitsu)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKuriireLimitGaku)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoTotal1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTotal1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.pnlIkkatsuHyokaKinsenSaikenMeisai)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine46)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoTotal2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtSaikenKojoRate)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoRate4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoRate3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine47)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoRate2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoRate1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblEn7)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine45)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtSaikenKojoTotal)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoTotalTo1203312)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoTotalTo1203311)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtSaikenKojoTotalTo120331)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoTotalTo120331No)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine44)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuTotalTo1203313)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuTotalTo1203312)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblEn6)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine40)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine39)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblHisaikengakuKeisanMeisai)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblIkkatsuHyokaKinsenSaikenMeisai)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKuriireLimitChokaGaku)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireLimitChokaGaku2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireLimitChokaGaku1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblEn3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireLimitGaku2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireLimitGaku1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtHoteiKuriireRitsu)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblHoteiKuriireRitsu2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine35)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKojogoKimatsuIkkatsuChoboTotal4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKojogoKimatsuIkkatsuChoboTotal3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKojogoKimatsuIkkatsuChoboTotal2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKojogoKimatsuIkkatsuChoboTotal1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblEn2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKojogoKimatsuIkkatsuChoboTotal)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblHoteiKuriireRitsu)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireKashidaoreJissekiRitsu2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireKashidaoreJissekiRitsu1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKimatsuIkkatsuChoboTotal)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuChoboTotal3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuChoboTotal2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuChoboTotal1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblToukiKuriireGaku)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKuriireLimitChokaGakuNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.RowNumberLabel6)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.RowNumberLabel5)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.RowNumberLabel4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.RowNumberLabel3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.RowNumberLabel2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.RowNumberLabel1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblEn1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtToukiKuriireGaku)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKashidaoreJissekiRitsu)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKashidaoreJissekiRitsu3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKashidaoreJissekiRitsu2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKashidaoreJissekiRitsu1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKashidaoreJissekiRitsuNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKashidaoreSonshitsuTsuki)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsJigyoNendo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKashidaoreSonshitsuTotal)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTotalNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuTotal2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKashidaoreSonshitsuNi)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuNiNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuRo1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKashidaoreSonshitsuRo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuRoNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKashidaoreSonshitsuI)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuINo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblEn4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsJigyoNendoNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKashidaoreJissekiRitsuKeisan)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine34)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.JalnorexLine38)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.txtKimatsuIkkatsuTotalTo120331)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuI1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuI2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoTotalNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblSaikenKojoRateNo)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKimatsuIkkatsuTotalTo120331No)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKashidaoreSonshitsuNi1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Controls.Add(Me.lblKashidaoreJissekiRitsu4)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Location = New System.Drawing.Point(4, 64)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Name = "pnlHtsHojinKashidaoreSonSannyuIkkatsu"
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.Size = New System.Drawing.Size(843, 445)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.TabIndex = 1
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine8.Location = New System.Drawing.Point(435, 171)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine8.TabIndex = 704
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine13.Location = New System.Drawing.Point(465, 426)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(358, 1)
        Me.JalnorexLine13.TabIndex = 721
        Me.JalnorexLine13.TabStop = False
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine9.Location = New System.Drawing.Point(465, 256)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(358, 1)
        Me.JalnorexLine9.TabIndex = 705
        Me.JalnorexLine9.TabStop = False
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblKimatsuIkkatsuTotalTo1203314.Appearance = Appearance1
        Me.lblKimatsuIkkatsuTotalTo1203314.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuIkkatsuTotalTo1203314.JustifyFull = True
        Me.lblKimatsuIkkatsuTotalTo1203314.JustifyPaddingLeft = 2
        Me.lblKimatsuIkkatsuTotalTo1203314.JustifyPaddingRight = 2
        Me.lblKimatsuIkkatsuTotalTo1203314.Location = New System.Drawing.Point(3, 1428)
        Me.lblKimatsuIkkatsuTotalTo1203314.Name = "lblKimatsuIkkatsuTotalTo1203314"
        Me.lblKimatsuIkkatsuTotalTo1203314.Size = New System.Drawing.Size(250, 16)
        Me.lblKimatsuIkkatsuTotalTo1203314.TabIndex = 886
        Me.lblKimatsuIkkatsuTotalTo1203314.Text = "一括評価金銭債権の額の合計額"
        Appearance2.TextHAlignAsString = "Center"
        Me.lblKuriireGendogakuKeisan.Appearance = Appearance2
        Me.lblKuriireGendogakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireGendogakuKeisan.Location = New System.Drawing.Point(5, 88)
        Me.lblKuriireGendogakuKeisan.Name = "lblKuriireGendogakuKeisan"
        Me.lblKuriireGendogakuKeisan.Size = New System.Drawing.Size(15, 508)
        Me.lblKuriireGendogakuKeisan.TabIndex = 29
        Me.lblKuriireGendogakuKeisan.Text = vbCrLf & vbCrLf & vbCrLf & "繰" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "入" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "限" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "度" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "額" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "の" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "計" & _
            vbCrLf & vbCrLf & vbCrLf & vbCrLf & "算"
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(464, 171)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 341)
        Me.JalnorexLine12.TabIndex = 120
        Me.JalnorexLine12.TabStop = False
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine15.Location = New System.Drawing.Point(435, 86)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine15.TabIndex = 885
        Me.JalnorexLine15.TabStop = False
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(254, 1)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 679)
        Me.JalnorexLine25.TabIndex = 116
        Me.JalnorexLine25.TabStop = False
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(253, 1370)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 176)
        Me.JalnorexLine42.TabIndex = 849
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(272, 1370)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 176)
        Me.JalnorexLine41.TabIndex = 847
        Me.JalnorexLine41.TabStop = False
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Location = New System.Drawing.Point(685, 32)
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Name = "txtBefore3YearsKimatsuIkkatsuChoboTotal"
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.TabIndex = 9
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtBefore3YearsKimatsuIkkatsuChoboTotal.Value = Nothing
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(435, 1)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 679)
        Me.JalnorexLine5.TabIndex = 119
        Me.JalnorexLine5.TabStop = False
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKakkoUe.Appearance = Appearance3
        Me.lblKakkoUe.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakkoUe.Location = New System.Drawing.Point(435, 331)
        Me.lblKakkoUe.Name = "lblKakkoUe"
        Me.lblKakkoUe.Size = New System.Drawing.Size(15, 10)
        Me.lblKakkoUe.TabIndex = 632
        Me.lblKakkoUe.Text = "∧"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKakkoShita.Appearance = Appearance4
        Me.lblKakkoShita.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakkoShita.Location = New System.Drawing.Point(450, 358)
        Me.lblKakkoShita.Name = "lblKakkoShita"
        Me.lblKakkoShita.Size = New System.Drawing.Size(15, 10)
        Me.lblKakkoShita.TabIndex = 633
        Me.lblKakkoShita.Text = "∨"
        Me.txtKuriireKashidaoreJissekiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireKashidaoreJissekiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireKashidaoreJissekiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKuriireKashidaoreJissekiRitsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireKashidaoreJissekiRitsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireKashidaoreJissekiRitsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKuriireKashidaoreJissekiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0000", "", "", "-", "", "0.0000", "")
        Me.txtKuriireKashidaoreJissekiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireKashidaoreJissekiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireKashidaoreJissekiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0000", "", "", "-", "", "0.0000", "")
        Me.txtKuriireKashidaoreJissekiRitsu.Location = New System.Drawing.Point(309, 228)
        Me.txtKuriireKashidaoreJissekiRitsu.MaxValue = New Decimal(New Integer() {99999, 0, 0, 262144})
        Me.txtKuriireKashidaoreJissekiRitsu.TabIndex = 17
        Me.txtKuriireKashidaoreJissekiRitsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKuriireKashidaoreJissekiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKuriireKashidaoreJissekiRitsu.Value = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
