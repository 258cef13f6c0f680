Partial Public Class frmHtsB06x15
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHojinKikaiKojyo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtZenkiKijunZanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtYokukiChoka1ZenkiKurikoshiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSoto3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZenkiLimitChokaToukiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiLimitChokaToukiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiZeiChokaKoseiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiZeiChokaKoseiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZeiChokaKoseiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZeiChokaKoseiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZeiKojoKanoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZeiKojoKanoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiLimitChokaToukiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiZeiChokaKoseiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiZeiChokaKoseiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiZeiKojoKanoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChoka2YokukiKurikoshiSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriShutoku19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSoto2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtYokukiChoka2JigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtYokukiChoka2JigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtYokukiChoka1JigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtYokukiChoka1JigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtShutokuToukiShotokuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShutokuToukiZeiKijunGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuToukiZeiKijunGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShutokuKojoLimit3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuKojoLimit4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYen5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMachineGaiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtMachineGaiyo = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtYokukiChokaTotalYokukiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChokaToukiShutokuToukiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriShutoku14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriShutoku11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriShutokuGokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriShutokuTokiBun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtYokukiChokaSubTotalYokukiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChokaSubTotalToukiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChokaSubTotalZenkiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKuriShutokuKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtYokukiChoka2YokukiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChoka2ToukiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChoka1ToukiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChoka2ZenkiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiChoka1ZenkiKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNo25 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo24 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiChoka2YokukiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiChoka2YokukiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiChoka1ToukiKojo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiChoka1JigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiChoka1ZenkiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinZeiSpacialKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZeiSpacialKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZeiSpacialKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiKojoKanoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZenkiKojoKanoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiKojoKanoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiLimitChokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiLimitChokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiLimitChokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZenkiKijunZanGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiKijunZanGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShutokuToukiSpecialKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShutokuToukiSpecialKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuToukiSpecialKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShutokuToukiZeiKijunGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShutokuToukiZeiKijunGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuToukiZeiKijunGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuToukiShotokuHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuToukiShotokuHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShutokuKojoLimit = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuKojoLimit2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuKojoLimit1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinShutokuHiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuKuriZeiKojoGendoChikaCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShutokuGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShutokuGakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuGakuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokuKojo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.lblKuriGokei1824 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlHojinKikaiKojyo.SuspendLayout()
        CType(Me.txtZenkiKijunZanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka1ZenkiKurikoshiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiLimitChokaToukiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiZeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiZeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiZeiKojoKanoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka2YokukiKurikoshiSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuToukiShotokuHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaTotalYokukiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaToukiShutokuYokukiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaToukiShutokuToukiKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaToukiShutokuZenkiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaSubTotalYokukiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaSubTotalToukiKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChokaSubTotalZenkiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka2YokukiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka2ToukiKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka1ToukiKojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka2ZenkiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiChoka1ZenkiKurikoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeiSpacialKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKojoKanoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiLimitChokaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuToukiSpecialKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuToukiZeiKijunGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKojoLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdMeisai.SuspendLayout()
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(754, 493)
        Me.btnAffirmation.TabIndex = 12
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance6
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 469)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(742, 74)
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(742, 74)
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
        Me.lblFrmTitle.Size = New System.Drawing.Size(640, 16)
        Me.lblFrmTitle.TabIndex = 0
        Me.lblFrmTitle.Text = "別表六(十五)　中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書"
        '
        'pnlHojinKikaiKojyo
        '
        Me.pnlHojinKikaiKojyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHojinKikaiKojyo.AutoScroll = True
        Me.pnlHojinKikaiKojyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtZenkiKijunZanGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine52)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine19)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka1ZenkiKurikoshiGedan)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine45)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine92)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo18)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo17)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine55)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine49)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine47)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine46)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblSoto3)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine41)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine39)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiLimitChokaToukiKojoGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiLimitChokaToukiKojoGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiZeiChokaKoseiGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiZeiChokaKoseiGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblTokiZeiChokaKoseiGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblTokiZeiChokaKoseiGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblTokiZeiKojoKanoGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblTokiZeiKojoKanoGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtZenkiLimitChokaToukiKojoGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtZenkiZeiChokaKoseiGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtTokiZeiChokaKoseiGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtTokiZeiKojoKanoGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka2YokukiKurikoshiSoto)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblKuriShutoku19)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblSoto2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine35)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine34)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine33)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine32)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine30)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine29)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine28)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo22)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine23)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine21)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine20)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo15)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo14)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine18)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine17)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYen2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYen1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine16)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine15)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine14)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine13)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine12)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine10)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine8)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine4)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka2JigyoNendoTo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka2JigyoNendoFrom)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka1JigyoNendoTo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka1JigyoNendoFrom)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtShutokuToukiShotokuHojinZei)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine9)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiZeiKijunGaku3)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiZeiKijunGaku4)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine25)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuKojoLimit3)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuKojoLimit4)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine48)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYen5)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYen4)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYen3)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine40)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine11)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblMachineGaiyo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtMachineGaiyo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaTotalYokukiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaToukiShutokuYokukiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaToukiShutokuToukiKojo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblKuriShutoku14)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblKuriShutoku11)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaToukiShutokuZenkiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblKuriShutokuGokei)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblKuriShutokuTokiBun)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaSubTotalYokukiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaSubTotalToukiKojo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChokaSubTotalZenkiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblKuriShutokuKei)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka2YokukiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka2ToukiKojo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka1ToukiKojo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka2ZenkiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtYokukiChoka1ZenkiKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo25)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo24)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYokukiChoka2YokukiKurikoshi2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYokukiChoka2YokukiKurikoshi1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYokukiChoka1ToukiKojo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYokukiChoka1JigyoNendo1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo23)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYokukiChoka1ZenkiKurikoshi1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtHojinZeiSpacialKojoGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo21)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo20)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo19)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo16)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblHojinZeiSpacialKojoGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblHojinZeiSpacialKojoGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtZenkiKojoKanoGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiKojoKanoGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiKojoKanoGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiLimitChokaGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiLimitChokaGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtZenkiLimitChokaGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine37)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiKijunZanGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblZenkiKijunZanGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblHojinZenKurikoshi)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtShutokuToukiSpecialKojoGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiSpecialKojoGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiSpecialKojoGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo13)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtShutokuToukiZeiKijunGaku)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiZeiKijunGaku2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiZeiKijunGaku1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo12)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiShotokuHojinZei2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuToukiShotokuHojinZei1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtShutokuKojoLimit)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo11)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuKojoLimit2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuKojoLimit1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblHojinShutokuHiyo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblYokuKuriZeiKojoGendoChikaCalc)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.txtShutokuGakuTotal)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine24)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuGakuTotal2)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblShutokuGakuTotal1)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblNo10)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.lblHojinTokuKojo)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine22)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine6)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.dgdMeisai)
        Me.pnlHojinKikaiKojyo.Controls.Add(Me.JalnorexLine50)
        Me.pnlHojinKikaiKojyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHojinKikaiKojyo.Location = New System.Drawing.Point(4, 32)
        Me.pnlHojinKikaiKojyo.Name = "pnlHojinKikaiKojyo"
        Me.pnlHojinKikaiKojyo.Size = New System.Drawing.Size(843, 428)
        Me.pnlHojinKikaiKojyo.TabIndex = 3
        Me.pnlHojinKikaiKojyo.TabStop = True
        '
        'txtZenkiKijunZanGaku
        '
        Me.txtZenkiKijunZanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZenkiKijunZanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKijunZanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtZenkiKijunZanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKijunZanGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKijunZanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKijunZanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKijunZanGaku.Location = New System.Drawing.Point(704, 354)
        Me.txtZenkiKijunZanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKijunZanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKijunZanGaku.Name = "txtZenkiKijunZanGaku"
        Me.txtZenkiKijunZanGaku.ReadOnly = True
        Me.txtZenkiKijunZanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.CloseUp})
        Me.txtZenkiKijunZanGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiKijunZanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKijunZanGaku.TabIndex = 8
        Me.txtZenkiKijunZanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKijunZanGaku.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(440, 453)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine52.TabIndex = 368
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(24, 633)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(393, 1)
        Me.JalnorexLine19.TabIndex = 367
        Me.JalnorexLine19.TabStop = False
        '
        'txtYokukiChoka1ZenkiKurikoshiGedan
        '
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Location = New System.Drawing.Point(244, 876)
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Name = "txtYokukiChoka1ZenkiKurikoshiGedan"
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.ReadOnly = True
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.CloseUp})
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.TabIndex = 17
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.TabStop = False
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka1ZenkiKurikoshiGedan.Value = Nothing
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalMiddle
        Me.JalnorexLine45.Location = New System.Drawing.Point(617, 841)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(206, 59)
        Me.JalnorexLine45.TabIndex = 366
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 1226)
        Me.JalnorexLine92.TabIndex = 7
        Me.JalnorexLine92.TabStop = False
        '
        'lblNo18
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNo18.Appearance = Appearance2
        Me.lblNo18.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.Location = New System.Drawing.Point(675, 395)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(20, 59)
        Me.lblNo18.TabIndex = 351
        Me.lblNo18.Text = "18"
        '
        'lblNo17
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = Appearance5
        Me.lblNo17.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(675, 335)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(20, 59)
        Me.lblNo17.TabIndex = 350
        Me.lblNo17.Text = "17"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(440, 394)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine55.TabIndex = 337
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(1, 840)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine49.TabIndex = 21
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(1, 900)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine47.TabIndex = 25
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 960)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine46.TabIndex = 306
        Me.JalnorexLine46.TabStop = False
        '
        'lblSoto3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSoto3.Appearance = Appearance7
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub


End Class
