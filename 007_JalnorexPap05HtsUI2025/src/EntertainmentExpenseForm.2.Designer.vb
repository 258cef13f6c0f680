Partial Class frmHtsB15
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB15))
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdKosaihiMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKosaihiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlTitle = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKosaihiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlKosaihiMeisaiSoto = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoGaiShohizeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoGaiShohizeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKojoTaishoGaiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoTaishoGaiSettaiInshokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoTaishoGaiShishutsuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoTaishoGaiSashihikiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShishutsuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSettaiInshokuGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKojoHiyoGakuNote = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinFusannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuKosaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinSannyuLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSonkinFusannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTeigakuKojoLimitTsuki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTeigakuKojoLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShishutsuKosaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTani2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinSannyuLimitGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTani1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeigakuKojoLimitGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNumber6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShishutsuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoHiyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKousaiHi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishuKousaiHiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinFusannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinFusannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinSannyuLimitGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuSettaiSonkinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuKosaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTeigakuKojoLimitGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeigakuKojoLimitGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuKosaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.gpbTeigakuKojoLimitFixGaku = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblTeigakuKojoLimitFixGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTeigakuKojoLimitFixGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.optTeigakuKojoLimitFixGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optTeigakuKojoLimitFixGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.lblTeigakuKojoLimitGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.guiKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.lblShishutsuSettaiSonkinSannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuSettaiSonkinSannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuSettaiSonkinSannyuGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuSettaiSonkinSannyuGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTeigakuKojoLimitGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeigakuKojoLimitGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShishutsuSettaiSonkinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lbllblSonkinSannyuLimitGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeigakuKojoLimitGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSettaiHi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShishutsuSettaiSonkinSannyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeigakuKojoLimitGaku7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeigakuKojoLimitGaku8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdKosaihiMeisai.SuspendLayout()
        CType(Me.shtKosaihiMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlKosaihiMeisai.SuspendLayout()
        Me.pnlKosaihiMeisaiSoto.SuspendLayout()
        CType(Me.txtKojoTaishoGaiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoGaiSettaiInshokuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoGaiShishutsuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoGaiSashihikiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShishutsuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSettaiInshokuGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinFusannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeigakuKojoLimitTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeigakuKojoLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShishutsuKosaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTeigakuKojoLimitFixGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTeigakuKojoLimitFixGaku.SuspendLayout()
        CType(Me.txtTeigakuKojoLimitFixGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShishutsuSettaiSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 6
        '
        'dgdKosaihiMeisai
        '
        Me.dgdKosaihiMeisai.AllowTabsResize = False
        Me.dgdKosaihiMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKosaihiMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKosaihiMeisai.Controls.Add(Me.shtKosaihiMeisai)
        Me.dgdKosaihiMeisai.KeepHighlighted = False
        Me.dgdKosaihiMeisai.Location = New System.Drawing.Point(0, 0)
        Me.dgdKosaihiMeisai.Name = "dgdKosaihiMeisai"
        Me.dgdKosaihiMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKosaihiMeisai.ShowTabs = False
        Me.dgdKosaihiMeisai.Size = New System.Drawing.Size(764, 146)
        Me.dgdKosaihiMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.dgdKosaihiMeisai.TabIndex = 0
        '
        'shtKosaihiMeisai
        '
        Me.shtKosaihiMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKosaihiMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKosaihiMeisai.Data = CType(resources.GetObject("shtKosaihiMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKosaihiMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Tooltip
        Me.shtKosaihiMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKosaihiMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKosaihiMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtKosaihiMeisai.Name = "shtKosaihiMeisai"
        Me.shtKosaihiMeisai.Size = New System.Drawing.Size(747, 146)
        Me.shtKosaihiMeisai.TabIndex = 0
        Me.shtKosaihiMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance44.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance44
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
        Me.grpKoteiGuide.UseMnemonic = False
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
        'pnlTitle
        '
        Me.pnlTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTitle.Location = New System.Drawing.Point(8, 8)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(256, 16)
        Me.pnlTitle.TabIndex = 978
        '
        'lblTitle
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance91
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(340, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表十五　交際費等の損金算入に関する明細書"
        '
        'pnlKosaihiMeisai
        '
        Me.pnlKosaihiMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKosaihiMeisai.BackColor = System.Drawing.Color.Transparent
        Me.pnlKosaihiMeisai.Controls.Add(Me.JalnorexLine7)
        Me.pnlKosaihiMeisai.Controls.Add(Me.JalnorexLine16)
        Me.pnlKosaihiMeisai.Controls.Add(Me.JalnorexLine24)
        Me.pnlKosaihiMeisai.Controls.Add(Me.pnlKosaihiMeisaiSoto)
        Me.pnlKosaihiMeisai.Controls.Add(Me.dgdKosaihiMeisai)
        Me.pnlKosaihiMeisai.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.pnlKosaihiMeisai.Location = New System.Drawing.Point(4, 298)
        Me.pnlKosaihiMeisai.Name = "pnlKosaihiMeisai"
        Me.pnlKosaihiMeisai.Size = New System.Drawing.Size(765, 212)
        Me.pnlKosaihiMeisai.TabIndex = 5
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 210)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(747, 2)
        Me.JalnorexLine7.TabIndex = 1678
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(2, 211)
        Me.JalnorexLine16.TabIndex = 1688
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(746, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(2, 211)
        Me.JalnorexLine24.TabIndex = 1689
        Me.JalnorexLine24.TabStop = False
        '
        'pnlKosaihiMeisaiSoto
        '
        Me.pnlKosaihiMeisaiSoto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKosaihiMeisaiSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.JalnorexLine30)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.lblTotal)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.lblKojoTaishoGaiShohizeigaku2)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.lblKojoTaishoGaiShohizeigaku1)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.JalnorexLine29)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.JalnorexLine28)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.JalnorexLine27)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.JalnorexLine26)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtKojoTaishoGaiKojoGaku)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtKojoTaishoGaiSettaiInshokuGaku)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtKojoTaishoGaiShishutsuGaku)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtKojoTaishoGaiSashihikiGaku)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.JalnorexLine25)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtShishutsuTotal)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtKojoTotal)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtSashihikiTotal)
        Me.pnlKosaihiMeisaiSoto.Controls.Add(Me.txtSettaiInshokuGakuTotal)
        Me.pnlKosaihiMeisaiSoto.Location = New System.Drawing.Point(0, 145)
        Me.pnlKosaihiMeisaiSoto.Name = "pnlKosaihiMeisaiSoto"
        Me.pnlKosaihiMeisaiSoto.Size = New System.Drawing.Size(748, 66)
        Me.pnlKosaihiMeisaiSoto.TabIndex = 1690
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(748, 1)
        Me.JalnorexLine30.TabIndex = 1706
        Me.JalnorexLine30.TabStop = False
        '
        'lblTotal
        '
        Appearance26.TextHAlignAsString = "Center"
        Me.lblTotal.Appearance = Appearance26
        Me.lblTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(8, 40)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(170, 15)
        Me.lblTotal.TabIndex = 1705
        Me.lblTotal.Text = "計"
        '
        'lblKojoTaishoGaiShohizeigaku2
        '
        Me.lblKojoTaishoGaiShohizeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoGaiShohizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoGaiShohizeigaku2.JustifyFull = True
        Me.lblKojoTaishoGaiShohizeigaku2.Location = New System.Drawing.Point(8, 17)
        Me.lblKojoTaishoGaiShohizeigaku2.Name = "lblKojoTaishoGaiShohizeigaku2"
        Me.lblKojoTaishoGaiShohizeigaku2.Size = New System.Drawing.Size(170, 15)
        Me.lblKojoTaishoGaiShohizeigaku2.TabIndex = 1704
        Me.lblKojoTaishoGaiShohizeigaku2.Text = "控除対象外消費税額等"
        '
        'lblKojoTaishoGaiShohizeigaku1
        '
        Me.lblKojoTaishoGaiShohizeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoGaiShohizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoGaiShohizeigaku1.JustifyFull = True
        Me.lblKojoTaishoGaiShohizeigaku1.Location = New System.Drawing.Point(8, 3)
        Me.lblKojoTaishoGaiShohizeigaku1.Name = "lblKojoTaishoGaiShohizeigaku1"
        Me.lblKojoTaishoGaiShohizeigaku1.Size = New System.Drawing.Size(170, 15)
        Me.lblKojoTaishoGaiShohizeigaku1.TabIndex = 1703
        Me.lblKojoTaishoGaiShohizeigaku1.Text = "交際費等の額に係る"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine29.Location = New System.Drawing.Point(606, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 66)
        Me.JalnorexLine29.TabIndex = 1702
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine28.Location = New System.Drawing.Point(466, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 66)
        Me.JalnorexLine28.TabIndex = 1701
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine27.Location = New System.Drawing.Point(326, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 66)
        Me.JalnorexLine27.TabIndex = 1700
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine26.Location = New System.Drawing.Point(186, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 66)
        Me.JalnorexLine26.TabIndex = 1699
        Me.JalnorexLine26.TabStop = False
        '
        'txtKojoTaishoGaiKojoGaku
        '
        Me.txtKojoTaishoGaiKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtKojoTaishoGaiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoGaiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoTaishoGaiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoTaishoGaiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKojoTaishoGaiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoGaiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiKojoGaku.Location = New System.Drawing.Point(332, 5)
        Me.txtKojoTaishoGaiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoGaiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoGaiKojoGaku.Name = "txtKojoTaishoGaiKojoGaku"
        Me.txtKojoTaishoGaiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoGaiKojoGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtKojoTaishoGaiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiKojoGaku.TabIndex = 2
        Me.txtKojoTaishoGaiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoTaishoGaiKojoGaku.Value = Nothing
        '
        'txtKojoTaishoGaiSettaiInshokuGaku
        '
        Me.txtKojoTaishoGaiSettaiInshokuGaku.BackColor = System.Drawing.Color.White
        Me.txtKojoTaishoGaiSettaiInshokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoGaiSettaiInshokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoTaishoGaiSettaiInshokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKojoTaishoGaiSettaiInshokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiSettaiInshokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Location = New System.Drawing.Point(612, 5)
        Me.txtKojoTaishoGaiSettaiInshokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoGaiSettaiInshokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Name = "txtKojoTaishoGaiSettaiInshokuGaku"
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiSettaiInshokuGaku.TabIndex = 4
        Me.txtKojoTaishoGaiSettaiInshokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoTaishoGaiSettaiInshokuGaku.Value = Nothing
        '
        'txtKojoTaishoGaiShishutsuGaku
        '
        Me.txtKojoTaishoGaiShishutsuGaku.BackColor = System.Drawing.Color.White
        Me.txtKojoTaishoGaiShishutsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoGaiShishutsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoTaishoGaiShishutsuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoTaishoGaiShishutsuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKojoTaishoGaiShishutsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiShishutsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiShishutsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoGaiShishutsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiShishutsuGaku.Location = New System.Drawing.Point(192, 5)
        Me.txtKojoTaishoGaiShishutsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoGaiShishutsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoGaiShishutsuGaku.Name = "txtKojoTaishoGaiShishutsuGaku"
        Me.txtKojoTaishoGaiShishutsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoGaiShishutsuGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtKojoTaishoGaiShishutsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiShishutsuGaku.TabIndex = 0
        Me.txtKojoTaishoGaiShishutsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoTaishoGaiShishutsuGaku.Value = Nothing
        '
        'txtKojoTaishoGaiSashihikiGaku
        '
        Me.txtKojoTaishoGaiSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoGaiSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoGaiSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoTaishoGaiSashihikiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoGaiSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoGaiSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoGaiSashihikiGaku.Location = New System.Drawing.Point(472, 5)
        Me.txtKojoTaishoGaiSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoGaiSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoGaiSashihikiGaku.Name = "txtKojoTaishoGaiSashihikiGaku"
        Me.txtKojoTaishoGaiSashihikiGaku.ReadOnly = True
        Me.txtKojoTaishoGaiSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoGaiSashihikiGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtKojoTaishoGaiSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGaiSashihikiGaku.TabIndex = 3
        Me.txtKojoTaishoGaiSashihikiGaku.TabStop = False
        Me.txtKojoTaishoGaiSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoTaishoGaiSashihikiGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(748, 1)
        Me.JalnorexLine25.TabIndex = 1694
        Me.JalnorexLine25.TabStop = False
        '
        'txtShishutsuTotal
        '
        Me.txtShishutsuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShishutsuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShishutsuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShishutsuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShishutsuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShishutsuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShishutsuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShishutsuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShishutsuTotal.Location = New System.Drawing.Point(192, 37)
        Me.txtShishutsuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShishutsuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShishutsuTotal.Name = "txtShishutsuTotal"
        Me.txtShishutsuTotal.ReadOnly = True
        Me.txtShishutsuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShishutsuTotal.Size = New System.Drawing.Size(128, 24)
        Me.txtShishutsuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShishutsuTotal.TabIndex = 5
        Me.txtShishutsuTotal.TabStop = False
        Me.txtShishutsuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShishutsuTotal.Value = Nothing
        '
        'txtKojoTotal
        '
        Me.txtKojoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTotal.Location = New System.Drawing.Point(332, 37)
        Me.txtKojoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTotal.Name = "txtKojoTotal"
        Me.txtKojoTotal.ReadOnly = True
        Me.txtKojoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTotal.Size = New System.Drawing.Size(128, 24)
        Me.txtKojoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTotal.TabIndex = 6
        Me.txtKojoTotal.TabStop = False
        Me.txtKojoTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoTotal.Value = Nothing
        '
        'txtSashihikiTotal
        '
        Me.txtSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTotal.Location = New System.Drawing.Point(472, 37)
        Me.txtSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTotal.Name = "txtSashihikiTotal"
        Me.txtSashihikiTotal.ReadOnly = True
        Me.txtSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiTotal.Size = New System.Drawing.Size(128, 24)
        Me.txtSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.TabIndex = 7
        Me.txtSashihikiTotal.TabStop = False
        Me.txtSashihikiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSashihikiTotal.Value = Nothing
        '
        'txtSettaiInshokuGakuTotal
        '
        Me.txtSettaiInshokuGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSettaiInshokuGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSettaiInshokuGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSettaiInshokuGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSettaiInshokuGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSettaiInshokuGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSettaiInshokuGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSettaiInshokuGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSettaiInshokuGakuTotal.Location = New System.Drawing.Point(612, 37)
        Me.txtSettaiInshokuGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSettaiInshokuGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSettaiInshokuGakuTotal.Name = "txtSettaiInshokuGakuTotal"
        Me.txtSettaiInshokuGakuTotal.ReadOnly = True
        Me.txtSettaiInshokuGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSettaiInshokuGakuTotal.Size = New System.Drawing.Size(128, 24)
        Me.txtSettaiInshokuGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSettaiInshokuGakuTotal.TabIndex = 8
        Me.txtSettaiInshokuGakuTotal.TabStop = False
        Me.txtSettaiInshokuGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSettaiInshokuGakuTotal.Value = Nothing
        '
        'lblKojoHiyoGakuNote
        '
        Appearance48.TextVAlignAsString = "Top"
        Me.lblKojoHiyoGakuNote.Appearance = Appearance48
        Me.lblKojoHiyoGakuNote.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoHiyoGakuNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!)
        Me.lblKojoHiyoGakuNote.JustifyFull = True
        Me.lblKojoHiyoGakuNote.Location = New System.Drawing.Point(332, 266)
        Me.lblKojoHiyoGakuNote.Name = "lblKojoHiyoGakuNote"
        Me.lblKojoHiyoGakuNote.Size = New System.Drawing.Size(138, 16)
        Me.lblKojoHiyoGakuNote.TabIndex = 0
        Me.lblKojoHiyoGakuNote.Text = "控除される費用の額"
        '
        'lblSonkinFusannyuGaku2
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Top"
        Me.lblSonkinFusannyuGaku2.Appearance = Appearance56
        Me.lblSonkinFusannyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinFusannyuGaku2.JustifyFull = True
        Me.lblSonkinFusannyuGaku2.Location = New System.Drawing.Point(400, 180)
        Me.lblSonkinFusannyuGaku2.Name = "lblSonkinFusannyuGaku2"
        Me.lblSonkinFusannyuGaku2.Size = New System.Drawing.Size(72, 15)
        Me.lblSonkinFusannyuGaku2.TabIndex = 0
        Me.lblSonkinFusannyuGaku2.Text = "（1）－（4）"
        '
        'lblShishutsuKosaiGaku2
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Top"
        Me.lblShishutsuKosaiGaku2.Appearance = Appearance57
        Me.lblShishutsuKosaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuKosaiGaku2.Location = New System.Drawing.Point(6, 58)
        Me.lblShishutsuKosaiGaku2.Name = "lblShishutsuKosaiGaku2"
        Me.lblShishutsuKosaiGaku2.Size = New System.Drawing.Size(170, 22)
        Me.lblShishutsuKosaiGaku2.TabIndex = 0
        Me.lblShishutsuKosaiGaku2.Text = "（8の計）"
        '
        'txtSonkinSannyuLimitGaku
        '
        Me.txtSonkinSannyuLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinSannyuLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinSannyuLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonkinSannyuLimitGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinSannyuLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonkinSannyuLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonkinSannyuLimitGaku.Location = New System.Drawing.Point(614, 66)
        Me.txtSonkinSannyuLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinSannyuLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinSannyuLimitGaku.Name = "txtSonkinSannyuLimitGaku"
        Me.txtSonkinSannyuLimitGaku.ReadOnly = True
        Me.txtSonkinSannyuLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinSannyuLimitGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtSonkinSannyuLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuLimitGaku.TabIndex = 0
        Me.txtSonkinSannyuLimitGaku.TabStop = False
        Me.txtSonkinSannyuLimitGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinSannyuLimitGaku.Value = Nothing
        '
        'txtSonkinFusannyuGaku
        '
        Me.txtSonkinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonkinFusannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonkinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonkinFusannyuGaku.Location = New System.Drawing.Point(614, 164)
        Me.txtSonkinFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinFusannyuGaku.Name = "txtSonkinFusannyuGaku"
        Me.txtSonkinFusannyuGaku.ReadOnly = True
        Me.txtSonkinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinFusannyuGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtSonkinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinFusannyuGaku.TabIndex = 0
        Me.txtSonkinFusannyuGaku.TabStop = False
        Me.txtSonkinFusannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinFusannyuGaku.Value = Nothing
        '
        'txtTeigakuKojoLimitTsuki
        '
        Me.txtTeigakuKojoLimitTsuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKojoLimitTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKojoLimitTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTeigakuKojoLimitTsuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKojoLimitTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeigakuKojoLimitTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKojoLimitTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeigakuKojoLimitTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeigakuKojoLimitTsuki.Location = New System.Drawing.Point(134, 176)
        Me.txtTeigakuKojoLimitTsuki.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTeigakuKojoLimitTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKojoLimitTsuki.Name = "txtTeigakuKojoLimitTsuki"
        Me.txtTeigakuKojoLimitTsuki.ReadOnly = True
        Me.txtTeigakuKojoLimitTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeigakuKojoLimitTsuki.Size = New System.Drawing.Size(18, 13)
        Me.txtTeigakuKojoLimitTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKojoLimitTsuki.TabIndex = 0
        Me.txtTeigakuKojoLimitTsuki.TabStop = False
        Me.txtTeigakuKojoLimitTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTeigakuKojoLimitTsuki.Value = Nothing
        '
        'txtTeigakuKojoLimitGaku
        '
        Me.txtTeigakuKojoLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKojoLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKojoLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTeigakuKojoLimitGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKojoLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTeigakuKojoLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKojoLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeigakuKojoLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTeigakuKojoLimitGaku.Location = New System.Drawing.Point(208, 170)
        Me.txtTeigakuKojoLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTeigakuKojoLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTeigakuKojoLimitGaku.Name = "txtTeigakuKojoLimitGaku"
        Me.txtTeigakuKojoLimitGaku.ReadOnly = True
        Me.txtTeigakuKojoLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeigakuKojoLimitGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtTeigakuKojoLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKojoLimitGaku.TabIndex = 0
        Me.txtTeigakuKojoLimitGaku.TabStop = False
        Me.txtTeigakuKojoLimitGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTeigakuKojoLimitGaku.Value = Nothing
        '
        'txtShishutsuKosaiGaku
        '
        Me.txtShishutsuKosaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShishutsuKosaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShishutsuKosaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShishutsuKosaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShishutsuKosaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShishutsuKosaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShishutsuKosaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShishutsuKosaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShishutsuKosaiGaku.Location = New System.Drawing.Point(208, 46)
        Me.txtShishutsuKosaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShishutsuKosaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShishutsuKosaiGaku.Name = "txtShishutsuKosaiGaku"
        Me.txtShishutsuKosaiGaku.ReadOnly = True
        Me.txtShishutsuKosaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShishutsuKosaiGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtShishutsuKosaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShishutsuKosaiGaku.TabIndex = 0
        Me.txtShishutsuKosaiGaku.TabStop = False
        Me.txtShishutsuKosaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShishutsuKosaiGaku.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine6.Location = New System.Drawing.Point(6, 226)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine6.TabIndex = 995
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine11.Location = New System.Drawing.Point(520, 32)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 194)
        Me.JalnorexLine11.TabIndex = 1004
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine12.Location = New System.Drawing.Point(344, 32)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 194)
        Me.JalnorexLine12.TabIndex = 1005
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine10.Location = New System.Drawing.Point(544, 32)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 194)
        Me.JalnorexLine10.TabIndex = 1003
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine18.Location = New System.Drawing.Point(130, 190)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(27, 1)
        Me.JalnorexLine18.TabIndex = 1028
        Me.JalnorexLine18.TabStop = False
        '
        'lblTani2
        '
        Me.lblTani2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani2.Location = New System.Drawing.Point(733, 32)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(15, 14)
        Me.lblTani2.TabIndex = 0
        Me.lblTani2.Text = "円"
        '
        'lblKamoku
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance49
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.JustifyPaddingLeft = 30
        Me.lblKamoku.JustifyPaddingRight = 30
        Me.lblKamoku.Location = New System.Drawing.Point(6, 250)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(184, 48)
        Me.lblKamoku.TabIndex = 0
        Me.lblKamoku.Text = "科目"
        '
        'lblNumber5
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblNumber5.Appearance = Appearance47
        Me.lblNumber5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNumber5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber5.Location = New System.Drawing.Point(192, 282)
        Me.lblNumber5.Name = "lblNumber5"
        Me.lblNumber5.Size = New System.Drawing.Size(138, 16)
        Me.lblNumber5.TabIndex = 0
        Me.lblNumber5.Text = "6"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine5.Location = New System.Drawing.Point(6, 80)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(338, 1)
        Me.JalnorexLine5.TabIndex = 993
        Me.JalnorexLine5.TabStop = False
        '
        'lblSonkinSannyuLimitGaku1
        '
        Appearance50.TextVAlignAsString = "Bottom"
        Me.lblSonkinSannyuLimitGaku1.Appearance = Appearance50
        Me.lblSonkinSannyuLimitGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinSannyuLimitGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyuLimitGaku1.JustifyFull = True
        Me.lblSonkinSannyuLimitGaku1.Location = New System.Drawing.Point(346, 32)
        Me.lblSonkinSannyuLimitGaku1.Name = "lblSonkinSannyuLimitGaku1"
        Me.lblSonkinSannyuLimitGaku1.Size = New System.Drawing.Size(174, 46)
        Me.lblSonkinSannyuLimitGaku1.TabIndex = 0
        Me.lblSonkinSannyuLimitGaku1.Text = "損金算入限度額"
        '
        'lblTani1
        '
        Me.lblTani1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani1.Location = New System.Drawing.Point(328, 32)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(15, 14)
        Me.lblTani1.TabIndex = 0
        Me.lblTani1.Text = "円"
        '
        'lblTeigakuKojoLimitGaku3
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblTeigakuKojoLimitGaku3.Appearance = Appearance43
        Me.lblTeigakuKojoLimitGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku3.Location = New System.Drawing.Point(118, 188)
        Me.lblTeigakuKojoLimitGaku3.Name = "lblTeigakuKojoLimitGaku3"
        Me.lblTeigakuKojoLimitGaku3.Size = New System.Drawing.Size(12, 8)
        Me.lblTeigakuKojoLimitGaku3.TabIndex = 0
        Me.lblTeigakuKojoLimitGaku3.Text = "×"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine2.Location = New System.Drawing.Point(190, 248)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine2.TabIndex = 1022
        Me.JalnorexLine2.TabStop = False
        '
        'lblNumber6
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNumber6.Appearance = Appearance2
        Me.lblNumber6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNumber6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber6.Location = New System.Drawing.Point(332, 282)
        Me.lblNumber6.Name = "lblNumber6"
        Me.lblNumber6.Size = New System.Drawing.Size(138, 16)
        Me.lblNumber6.TabIndex = 0
        Me.lblNumber6.Text = "7"
        '
        'lblNumber7
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNumber7.Appearance = Appearance1
        Me.lblNumber7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNumber7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber7.Location = New System.Drawing.Point(472, 282)
        Me.lblNumber7.Name = "lblNumber7"
        Me.lblNumber7.Size = New System.Drawing.Size(138, 16)
        Me.lblNumber7.TabIndex = 0
        Me.lblNumber7.Text = "8"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine15.Location = New System.Drawing.Point(330, 248)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine15.TabIndex = 1012
        Me.JalnorexLine15.TabStop = False
        '
        'lblShishutsuGaku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShishutsuGaku.Appearance = Appearance9
        Me.lblShishutsuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuGaku.JustifyFull = True
        Me.lblShishutsuGaku.Location = New System.Drawing.Point(192, 250)
        Me.lblShishutsuGaku.Name = "lblShishutsuGaku"
        Me.lblShishutsuGaku.Size = New System.Drawing.Size(138, 30)
        Me.lblShishutsuGaku.TabIndex = 0
        Me.lblShishutsuGaku.Text = "支出額"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine17.Location = New System.Drawing.Point(470, 248)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine17.TabIndex = 1013
        Me.JalnorexLine17.TabStop = False
        '
        'lblKojoHiyoGaku
        '
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKojoHiyoGaku.Appearance = Appearance10
        Me.lblKojoHiyoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoHiyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!)
        Me.lblKojoHiyoGaku.JustifyFull = True
        Me.lblKojoHiyoGaku.Location = New System.Drawing.Point(332, 250)
        Me.lblKojoHiyoGaku.Name = "lblKojoHiyoGaku"
        Me.lblKojoHiyoGaku.Size = New System.Drawing.Size(138, 16)
        Me.lblKojoHiyoGaku.TabIndex = 0
        Me.lblKojoHiyoGaku.Text = "交際費等の額から"
        '
        'lblKousaiHi
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKousaiHi.Appearance = Appearance3
        Me.lblKousaiHi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKousaiHi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKousaiHi.JustifyFull = True
        Me.lblKousaiHi.Location = New System.Drawing.Point(472, 250)
        Me.lblKousaiHi.Name = "lblKousaiHi"
        Me.lblKousaiHi.Size = New System.Drawing.Size(138, 30)
        Me.lblKousaiHi.TabIndex = 0
        Me.lblKousaiHi.Text = "差引交際費等の額"
        '
        'lblShishuKousaiHiMeisai
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShishuKousaiHiMeisai.Appearance = Appearance7
        Me.lblShishuKousaiHiMeisai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishuKousaiHiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishuKousaiHiMeisai.Location = New System.Drawing.Point(6, 228)
        Me.lblShishuKousaiHiMeisai.Name = "lblShishuKousaiHiMeisai"
        Me.lblShishuKousaiHiMeisai.Size = New System.Drawing.Size(744, 20)
        Me.lblShishuKousaiHiMeisai.TabIndex = 0
        Me.lblShishuKousaiHiMeisai.Text = "支　　出　　交　　際　　費　　等　　の　　額　　の　　明　　細"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine19.Location = New System.Drawing.Point(190, 280)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(560, 1)
        Me.JalnorexLine19.TabIndex = 1014
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine13.Location = New System.Drawing.Point(4, 248)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine13.TabIndex = 1011
        Me.JalnorexLine13.TabStop = False
        '
        'lblSonkinFusannyuGakuNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSonkinFusannyuGakuNo.Appearance = Appearance4
        Me.lblSonkinFusannyuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinFusannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinFusannyuGakuNo.Location = New System.Drawing.Point(522, 130)
        Me.lblSonkinFusannyuGakuNo.Name = "lblSonkinFusannyuGakuNo"
        Me.lblSonkinFusannyuGakuNo.Size = New System.Drawing.Size(22, 96)
        Me.lblSonkinFusannyuGakuNo.TabIndex = 0
        Me.lblSonkinFusannyuGakuNo.Text = "5"
        '
        'lblSonkinFusannyuGaku1
        '
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblSonkinFusannyuGaku1.Appearance = Appearance5
        Me.lblSonkinFusannyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinFusannyuGaku1.JustifyFull = True
        Me.lblSonkinFusannyuGaku1.Location = New System.Drawing.Point(346, 130)
        Me.lblSonkinFusannyuGaku1.Name = "lblSonkinFusannyuGaku1"
        Me.lblSonkinFusannyuGaku1.Size = New System.Drawing.Size(174, 46)
        Me.lblSonkinFusannyuGaku1.TabIndex = 0
        Me.lblSonkinFusannyuGaku1.Text = "損金不算入額"
        '
        'lblSonkinSannyuLimitGakuNo
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSonkinSannyuLimitGakuNo.Appearance = Appearance39
        Me.lblSonkinSannyuLimitGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinSannyuLimitGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyuLimitGakuNo.Location = New System.Drawing.Point(522, 32)
        Me.lblSonkinSannyuLimitGakuNo.Name = "lblSonkinSannyuLimitGakuNo"
        Me.lblSonkinSannyuLimitGakuNo.Size = New System.Drawing.Size(22, 96)
        Me.lblSonkinSannyuLimitGakuNo.TabIndex = 0
        Me.lblSonkinSannyuLimitGakuNo.Text = "4"
        '
        'lblShishutsuSettaiSonkinSannyuGakuNo
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.Appearance = Appearance21
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.Location = New System.Drawing.Point(178, 82)
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.Name = "lblShishutsuSettaiSonkinSannyuGakuNo"
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.Size = New System.Drawing.Size(22, 56)
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.TabIndex = 0
        Me.lblShishutsuSettaiSonkinSannyuGakuNo.Text = "2"
        '
        'lblShishutsuKosaiGakuNo
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblShishutsuKosaiGakuNo.Appearance = Appearance22
        Me.lblShishutsuKosaiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuKosaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuKosaiGakuNo.Location = New System.Drawing.Point(178, 32)
        Me.lblShishutsuKosaiGakuNo.Name = "lblShishutsuKosaiGakuNo"
        Me.lblShishutsuKosaiGakuNo.Size = New System.Drawing.Size(22, 48)
        Me.lblShishutsuKosaiGakuNo.TabIndex = 0
        Me.lblShishutsuKosaiGakuNo.Text = "1"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine9.Location = New System.Drawing.Point(200, 32)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 194)
        Me.JalnorexLine9.TabIndex = 999
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine8.Location = New System.Drawing.Point(176, 32)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 194)
        Me.JalnorexLine8.TabIndex = 998
        Me.JalnorexLine8.TabStop = False
        '
        'lblTeigakuKojoLimitGaku4
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblTeigakuKojoLimitGaku4.Appearance = Appearance61
        Me.lblTeigakuKojoLimitGaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku4.Location = New System.Drawing.Point(134, 192)
        Me.lblTeigakuKojoLimitGaku4.Name = "lblTeigakuKojoLimitGaku4"
        Me.lblTeigakuKojoLimitGaku4.Size = New System.Drawing.Size(18, 13)
        Me.lblTeigakuKojoLimitGaku4.TabIndex = 0
        Me.lblTeigakuKojoLimitGaku4.Text = "12"
        '
        'lblTeigakuKojoLimitGaku1
        '
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblTeigakuKojoLimitGaku1.Appearance = Appearance12
        Me.lblTeigakuKojoLimitGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku1.JustifyFull = True
        Me.lblTeigakuKojoLimitGaku1.Location = New System.Drawing.Point(6, 140)
        Me.lblTeigakuKojoLimitGaku1.Name = "lblTeigakuKojoLimitGaku1"
        Me.lblTeigakuKojoLimitGaku1.Size = New System.Drawing.Size(170, 18)
        Me.lblTeigakuKojoLimitGaku1.TabIndex = 0
        Me.lblTeigakuKojoLimitGaku1.Text = "中小法人等の定額控除限度額"
        '
        'lblShishutsuKosaiGaku1
        '
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblShishutsuKosaiGaku1.Appearance = Appearance13
        Me.lblShishutsuKosaiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuKosaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuKosaiGaku1.JustifyFull = True
        Me.lblShishutsuKosaiGaku1.Location = New System.Drawing.Point(6, 32)
        Me.lblShishutsuKosaiGaku1.Name = "lblShishutsuKosaiGaku1"
        Me.lblShishutsuKosaiGaku1.Size = New System.Drawing.Size(170, 22)
        Me.lblShishutsuKosaiGaku1.TabIndex = 0
        Me.lblShishutsuKosaiGaku1.Text = "支出交際費等の額"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(750, 32)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 270)
        Me.JalnorexLine4.TabIndex = 992
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(4, 30)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(748, 2)
        Me.JalnorexLine1.TabIndex = 988
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine57.Location = New System.Drawing.Point(5, 298)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine57.TabIndex = 1015
        Me.JalnorexLine57.TabStop = False
        '
        'gpbTeigakuKojoLimitFixGaku
        '
        Me.gpbTeigakuKojoLimitFixGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.gpbTeigakuKojoLimitFixGaku.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.None
        Me.gpbTeigakuKojoLimitFixGaku.Controls.Add(Me.lblTeigakuKojoLimitFixGaku2)
        Me.gpbTeigakuKojoLimitFixGaku.Controls.Add(Me.txtTeigakuKojoLimitFixGaku2)
        Me.gpbTeigakuKojoLimitFixGaku.Controls.Add(Me.optTeigakuKojoLimitFixGaku2)
        Me.gpbTeigakuKojoLimitFixGaku.Controls.Add(Me.optTeigakuKojoLimitFixGaku1)
        Me.gpbTeigakuKojoLimitFixGaku.Controls.Add(Me.lblTeigakuKojoLimitGaku2)
        Appearance71.ForeColor = System.Drawing.Color.Blue
        Me.gpbTeigakuKojoLimitFixGaku.HeaderAppearance = Appearance71
        Me.gpbTeigakuKojoLimitFixGaku.Location = New System.Drawing.Point(16, 176)
        Me.gpbTeigakuKojoLimitFixGaku.Name = "gpbTeigakuKojoLimitFixGaku"
        Me.gpbTeigakuKojoLimitFixGaku.Size = New System.Drawing.Size(104, 32)
        Me.gpbTeigakuKojoLimitFixGaku.TabIndex = 1
        '
        'lblTeigakuKojoLimitFixGaku2
        '
        Me.lblTeigakuKojoLimitFixGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitFixGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitFixGaku2.JustifyFull = True
        Me.lblTeigakuKojoLimitFixGaku2.Location = New System.Drawing.Point(59, 15)
        Me.lblTeigakuKojoLimitFixGaku2.Name = "lblTeigakuKojoLimitFixGaku2"
        Me.lblTeigakuKojoLimitFixGaku2.Size = New System.Drawing.Size(31, 14)
        Me.lblTeigakuKojoLimitFixGaku2.TabIndex = 0
        Me.lblTeigakuKojoLimitFixGaku2.Text = "万円"
        '
        'txtTeigakuKojoLimitFixGaku2
        '
        Me.txtTeigakuKojoLimitFixGaku2.BackColor = System.Drawing.Color.White
        Me.txtTeigakuKojoLimitFixGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKojoLimitFixGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTeigakuKojoLimitFixGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTeigakuKojoLimitFixGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeigakuKojoLimitFixGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "", "", "", "")
        Me.txtTeigakuKojoLimitFixGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKojoLimitFixGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeigakuKojoLimitFixGaku2.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "", "", "", "")
        Me.txtTeigakuKojoLimitFixGaku2.Location = New System.Drawing.Point(33, 14)
        Me.txtTeigakuKojoLimitFixGaku2.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtTeigakuKojoLimitFixGaku2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKojoLimitFixGaku2.Name = "txtTeigakuKojoLimitFixGaku2"
        Me.txtTeigakuKojoLimitFixGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeigakuKojoLimitFixGaku2.Size = New System.Drawing.Size(26, 16)
        Me.txtTeigakuKojoLimitFixGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKojoLimitFixGaku2.TabIndex = 2
        Me.txtTeigakuKojoLimitFixGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTeigakuKojoLimitFixGaku2.Value = Nothing
        '
        'optTeigakuKojoLimitFixGaku2
        '
        Me.optTeigakuKojoLimitFixGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optTeigakuKojoLimitFixGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeigakuKojoLimitFixGaku2.Location = New System.Drawing.Point(18, 15)
        Me.optTeigakuKojoLimitFixGaku2.Name = "optTeigakuKojoLimitFixGaku2"
        Me.optTeigakuKojoLimitFixGaku2.Size = New System.Drawing.Size(72, 16)
        Me.optTeigakuKojoLimitFixGaku2.TabIndex = 1
        Me.optTeigakuKojoLimitFixGaku2.TabStop = True
        Me.optTeigakuKojoLimitFixGaku2.UseVisualStyleBackColor = False
        '
        'optTeigakuKojoLimitFixGaku1
        '
        Me.optTeigakuKojoLimitFixGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optTeigakuKojoLimitFixGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeigakuKojoLimitFixGaku1.Location = New System.Drawing.Point(18, 0)
        Me.optTeigakuKojoLimitFixGaku1.Name = "optTeigakuKojoLimitFixGaku1"
        Me.optTeigakuKojoLimitFixGaku1.Size = New System.Drawing.Size(41, 16)
        Me.optTeigakuKojoLimitFixGaku1.TabIndex = 0
        Me.optTeigakuKojoLimitFixGaku1.TabStop = True
        Me.optTeigakuKojoLimitFixGaku1.Text = "0円"
        Me.optTeigakuKojoLimitFixGaku1.UseVisualStyleBackColor = False
        '
        'lblTeigakuKojoLimitGaku2
        '
        Appearance52.TextHAlignAsString = "Left"
        Me.lblTeigakuKojoLimitGaku2.Appearance = Appearance52
        Me.lblTeigakuKojoLimitGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku2.JustifyFull = True
        Me.lblTeigakuKojoLimitGaku2.Location = New System.Drawing.Point(-2, 4)
        Me.lblTeigakuKojoLimitGaku2.Name = "lblTeigakuKojoLimitGaku2"
        Me.lblTeigakuKojoLimitGaku2.Size = New System.Drawing.Size(107, 24)
        Me.lblTeigakuKojoLimitGaku2.TabIndex = 0
        Me.lblTeigakuKojoLimitGaku2.Text = "()"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(4, 32)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 270)
        Me.JalnorexLine3.TabIndex = 1034
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineColor = System.Drawing.Color.Transparent
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine14.Location = New System.Drawing.Point(6, 32)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(744, 268)
        Me.JalnorexLine14.TabIndex = 1035
        Me.JalnorexLine14.TabStop = False
        '
        'guiKamoku
        '
        Me.guiKamoku.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.Normal
        Me.guiKamoku.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiKamoku.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'lblShishutsuSettaiSonkinSannyuGaku1
        '
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblShishutsuSettaiSonkinSannyuGaku1.Appearance = Appearance14
        Me.lblShishutsuSettaiSonkinSannyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuSettaiSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuSettaiSonkinSannyuGaku1.JustifyFull = True
        Me.lblShishutsuSettaiSonkinSannyuGaku1.Location = New System.Drawing.Point(6, 82)
        Me.lblShishutsuSettaiSonkinSannyuGaku1.Name = "lblShishutsuSettaiSonkinSannyuGaku1"
        Me.lblShishutsuSettaiSonkinSannyuGaku1.Size = New System.Drawing.Size(170, 22)
        Me.lblShishutsuSettaiSonkinSannyuGaku1.TabIndex = 0
        Me.lblShishutsuSettaiSonkinSannyuGaku1.Text = "支出接待飲食費損金算入基準額"
        '
        'lblShishutsuSettaiSonkinSannyuGaku2
        '
        Me.lblShishutsuSettaiSonkinSannyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuSettaiSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuSettaiSonkinSannyuGaku2.Location = New System.Drawing.Point(38, 114)
        Me.lblShishutsuSettaiSonkinSannyuGaku2.Name = "lblShishutsuSettaiSonkinSannyuGaku2"
        Me.lblShishutsuSettaiSonkinSannyuGaku2.Size = New System.Drawing.Size(52, 14)
        Me.lblShishutsuSettaiSonkinSannyuGaku2.TabIndex = 0
        Me.lblShishutsuSettaiSonkinSannyuGaku2.Text = "(9の計)"
        '
        'lblShishutsuSettaiSonkinSannyuGaku4
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Bottom"
        Me.lblShishutsuSettaiSonkinSannyuGaku4.Appearance = Appearance68
        Me.lblShishutsuSettaiSonkinSannyuGaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuSettaiSonkinSannyuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuSettaiSonkinSannyuGaku4.Location = New System.Drawing.Point(112, 106)
        Me.lblShishutsuSettaiSonkinSannyuGaku4.Name = "lblShishutsuSettaiSonkinSannyuGaku4"
        Me.lblShishutsuSettaiSonkinSannyuGaku4.Size = New System.Drawing.Size(26, 14)
        Me.lblShishutsuSettaiSonkinSannyuGaku4.TabIndex = 0
        Me.lblShishutsuSettaiSonkinSannyuGaku4.Text = "50"
        '
        'lblShishutsuSettaiSonkinSannyuGaku5
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Top"
        Me.lblShishutsuSettaiSonkinSannyuGaku5.Appearance = Appearance20
        Me.lblShishutsuSettaiSonkinSannyuGaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuSettaiSonkinSannyuGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuSettaiSonkinSannyuGaku5.Location = New System.Drawing.Point(112, 122)
        Me.lblShishutsuSettaiSonkinSannyuGaku5.Name = "lblShishutsuSettaiSonkinSannyuGaku5"
        Me.lblShishutsuSettaiSonkinSannyuGaku5.Size = New System.Drawing.Size(26, 14)
        Me.lblShishutsuSettaiSonkinSannyuGaku5.TabIndex = 0
        Me.lblShishutsuSettaiSonkinSannyuGaku5.Text = "100"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine20.Location = New System.Drawing.Point(106, 120)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(38, 1)
        Me.JalnorexLine20.TabIndex = 1682
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine21.Location = New System.Drawing.Point(6, 138)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(338, 1)
        Me.JalnorexLine21.TabIndex = 1683
        Me.JalnorexLine21.TabStop = False
        '
        'lblTeigakuKojoLimitGakuNo
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblTeigakuKojoLimitGakuNo.Appearance = Appearance59
        Me.lblTeigakuKojoLimitGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGakuNo.Location = New System.Drawing.Point(178, 140)
        Me.lblTeigakuKojoLimitGakuNo.Name = "lblTeigakuKojoLimitGakuNo"
        Me.lblTeigakuKojoLimitGakuNo.Size = New System.Drawing.Size(22, 86)
        Me.lblTeigakuKojoLimitGakuNo.TabIndex = 0
        Me.lblTeigakuKojoLimitGakuNo.Text = "3"
        '
        'lblTeigakuKojoLimitGaku6
        '
        Me.lblTeigakuKojoLimitGaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku6.Location = New System.Drawing.Point(16, 208)
        Me.lblTeigakuKojoLimitGaku6.Name = "lblTeigakuKojoLimitGaku6"
        Me.lblTeigakuKojoLimitGaku6.Size = New System.Drawing.Size(154, 16)
        Me.lblTeigakuKojoLimitGaku6.TabIndex = 0
        Me.lblTeigakuKojoLimitGaku6.Text = "のうち少ない金額)"
        '
        'txtShishutsuSettaiSonkinSannyuGaku
        '
        Me.txtShishutsuSettaiSonkinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShishutsuSettaiSonkinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShishutsuSettaiSonkinSannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShishutsuSettaiSonkinSannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShishutsuSettaiSonkinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShishutsuSettaiSonkinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShishutsuSettaiSonkinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShishutsuSettaiSonkinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShishutsuSettaiSonkinSannyuGaku.Location = New System.Drawing.Point(208, 98)
        Me.txtShishutsuSettaiSonkinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShishutsuSettaiSonkinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShishutsuSettaiSonkinSannyuGaku.Name = "txtShishutsuSettaiSonkinSannyuGaku"
        Me.txtShishutsuSettaiSonkinSannyuGaku.ReadOnly = True
        Me.txtShishutsuSettaiSonkinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShishutsuSettaiSonkinSannyuGaku.Size = New System.Drawing.Size(128, 24)
        Me.txtShishutsuSettaiSonkinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShishutsuSettaiSonkinSannyuGaku.TabIndex = 0
        Me.txtShishutsuSettaiSonkinSannyuGaku.TabStop = False
        Me.txtShishutsuSettaiSonkinSannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShishutsuSettaiSonkinSannyuGaku.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Empty
        Me.JalnorexLine22.Location = New System.Drawing.Point(344, 128)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine22.TabIndex = 1686
        Me.JalnorexLine22.TabStop = False
        '
        'lbllblSonkinSannyuLimitGaku2
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Top"
        Me.lbllblSonkinSannyuLimitGaku2.Appearance = Appearance64
        Me.lbllblSonkinSannyuLimitGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbllblSonkinSannyuLimitGaku2.JustifyFull = True
        Me.lbllblSonkinSannyuLimitGaku2.Location = New System.Drawing.Point(400, 82)
        Me.lbllblSonkinSannyuLimitGaku2.Name = "lbllblSonkinSannyuLimitGaku2"
        Me.lbllblSonkinSannyuLimitGaku2.Size = New System.Drawing.Size(72, 15)
        Me.lbllblSonkinSannyuLimitGaku2.TabIndex = 0
        Me.lbllblSonkinSannyuLimitGaku2.Text = "（2）又は（3）"
        '
        'lblTeigakuKojoLimitGaku5
        '
        Appearance60.TextVAlignAsString = "Bottom"
        Me.lblTeigakuKojoLimitGaku5.Appearance = Appearance60
        Me.lblTeigakuKojoLimitGaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku5.Location = New System.Drawing.Point(16, 160)
        Me.lblTeigakuKojoLimitGaku5.Name = "lblTeigakuKojoLimitGaku5"
        Me.lblTeigakuKojoLimitGaku5.Size = New System.Drawing.Size(47, 16)
        Me.lblTeigakuKojoLimitGaku5.TabIndex = 0
        Me.lblTeigakuKojoLimitGaku5.Text = "((1)と"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Group
        Me.JalnorexLine23.Location = New System.Drawing.Point(610, 248)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine23.TabIndex = 1687
        Me.JalnorexLine23.TabStop = False
        '
        'lblSettaiHi
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblSettaiHi.Appearance = Appearance66
        Me.lblSettaiHi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSettaiHi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSettaiHi.JustifyFull = True
        Me.lblSettaiHi.Location = New System.Drawing.Point(612, 250)
        Me.lblSettaiHi.Name = "lblSettaiHi"
        Me.lblSettaiHi.Size = New System.Drawing.Size(138, 30)
        Me.lblSettaiHi.TabIndex = 0
        Me.lblSettaiHi.Text = "(8)のうち接待飲食費の額"
        '
        'lblNumber8
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblNumber8.Appearance = Appearance51
        Me.lblNumber8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNumber8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber8.Location = New System.Drawing.Point(612, 282)
        Me.lblNumber8.Name = "lblNumber8"
        Me.lblNumber8.Size = New System.Drawing.Size(138, 16)
        Me.lblNumber8.TabIndex = 0
        Me.lblNumber8.Text = "9"
        '
        'lblShishutsuSettaiSonkinSannyuGaku3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShishutsuSettaiSonkinSannyuGaku3.Appearance = Appearance6
        Me.lblShishutsuSettaiSonkinSannyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShishutsuSettaiSonkinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShishutsuSettaiSonkinSannyuGaku3.Location = New System.Drawing.Point(90, 114)
        Me.lblShishutsuSettaiSonkinSannyuGaku3.Name = "lblShishutsuSettaiSonkinSannyuGaku3"
        Me.lblShishutsuSettaiSonkinSannyuGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblShishutsuSettaiSonkinSannyuGaku3.TabIndex = 1688
        Me.lblShishutsuSettaiSonkinSannyuGaku3.Text = "×"
        '
        'lblTeigakuKojoLimitGaku7
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.lblTeigakuKojoLimitGaku7.Appearance = Appearance8
        Me.lblTeigakuKojoLimitGaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku7.Location = New System.Drawing.Point(6, 180)
        Me.lblTeigakuKojoLimitGaku7.Name = "lblTeigakuKojoLimitGaku7"
        Me.lblTeigakuKojoLimitGaku7.Size = New System.Drawing.Size(16, 24)
        Me.lblTeigakuKojoLimitGaku7.TabIndex = 3
        Me.lblTeigakuKojoLimitGaku7.Text = "("
        '
        'lblTeigakuKojoLimitGaku8
        '
        Appearance88.TextHAlignAsString = "Left"
        Me.lblTeigakuKojoLimitGaku8.Appearance = Appearance88
        Me.lblTeigakuKojoLimitGaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeigakuKojoLimitGaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKojoLimitGaku8.Location = New System.Drawing.Point(158, 180)
        Me.lblTeigakuKojoLimitGaku8.Name = "lblTeigakuKojoLimitGaku8"
        Me.lblTeigakuKojoLimitGaku8.Size = New System.Drawing.Size(16, 24)
        Me.lblTeigakuKojoLimitGaku8.TabIndex = 1689
        Me.lblTeigakuKojoLimitGaku8.Text = ")"
        '
        'EntertainmentExpenseForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku8)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku7)
        Me.Controls.Add(Me.lblShishutsuSettaiSonkinSannyuGaku3)
        Me.Controls.Add(Me.lblNumber8)
        Me.Controls.Add(Me.lblSettaiHi)
        Me.Controls.Add(Me.JalnorexLine23)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku5)
        Me.Controls.Add(Me.lbllblSonkinSannyuLimitGaku2)
        Me.Controls.Add(Me.JalnorexLine22)
        Me.Controls.Add(Me.txtShishutsuSettaiSonkinSannyuGaku)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku6)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGakuNo)
        Me.Controls.Add(Me.JalnorexLine21)
        Me.Controls.Add(Me.JalnorexLine20)
        Me.Controls.Add(Me.lblShishutsuSettaiSonkinSannyuGaku5)
        Me.Controls.Add(Me.lblShishutsuSettaiSonkinSannyuGaku4)
        Me.Controls.Add(Me.lblShishutsuSettaiSonkinSannyuGaku2)
        Me.Controls.Add(Me.lblShishutsuSettaiSonkinSannyuGaku1)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.JalnorexLine19)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku3)
        Me.Controls.Add(Me.JalnorexLine6)
        Me.Controls.Add(Me.gpbTeigakuKojoLimitFixGaku)
        Me.Controls.Add(Me.lblKojoHiyoGakuNote)
        Me.Controls.Add(Me.lblSonkinFusannyuGaku2)
        Me.Controls.Add(Me.lblShishutsuKosaiGaku2)
        Me.Controls.Add(Me.txtSonkinSannyuLimitGaku)
        Me.Controls.Add(Me.txtSonkinFusannyuGaku)
        Me.Controls.Add(Me.txtTeigakuKojoLimitTsuki)
        Me.Controls.Add(Me.txtTeigakuKojoLimitGaku)
        Me.Controls.Add(Me.txtShishutsuKosaiGaku)
        Me.Controls.Add(Me.JalnorexLine11)
        Me.Controls.Add(Me.JalnorexLine12)
        Me.Controls.Add(Me.JalnorexLine10)
        Me.Controls.Add(Me.JalnorexLine18)
        Me.Controls.Add(Me.lblTani2)
        Me.Controls.Add(Me.lblKamoku)
        Me.Controls.Add(Me.lblNumber5)
        Me.Controls.Add(Me.JalnorexLine5)
        Me.Controls.Add(Me.lblTani1)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.lblNumber6)
        Me.Controls.Add(Me.lblNumber7)
        Me.Controls.Add(Me.JalnorexLine15)
        Me.Controls.Add(Me.lblShishutsuGaku)
        Me.Controls.Add(Me.JalnorexLine17)
        Me.Controls.Add(Me.lblKojoHiyoGaku)
        Me.Controls.Add(Me.lblKousaiHi)
        Me.Controls.Add(Me.lblShishuKousaiHiMeisai)
        Me.Controls.Add(Me.JalnorexLine13)
        Me.Controls.Add(Me.lblSonkinFusannyuGakuNo)
        Me.Controls.Add(Me.lblSonkinFusannyuGaku1)
        Me.Controls.Add(Me.lblSonkinSannyuLimitGakuNo)
        Me.Controls.Add(Me.lblShishutsuSettaiSonkinSannyuGakuNo)
        Me.Controls.Add(Me.lblShishutsuKosaiGakuNo)
        Me.Controls.Add(Me.JalnorexLine9)
        Me.Controls.Add(Me.JalnorexLine8)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku4)
        Me.Controls.Add(Me.lblTeigakuKojoLimitGaku1)
        Me.Controls.Add(Me.lblShishutsuKosaiGaku1)
        Me.Controls.Add(Me.JalnorexLine4)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexLine57)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlKosaihiMeisai)
        Me.Controls.Add(Me.lblSonkinSannyuLimitGaku1)
        Me.Controls.Add(Me.JalnorexLine14)
        Me.Name = "frmHtsB15"
        Me.ReportClassName = New String() {"HtsB15Edit"}
        Me.Controls.SetChildIndex(Me.JalnorexLine14, 0)
        Me.Controls.SetChildIndex(Me.lblSonkinSannyuLimitGaku1, 0)
        Me.Controls.SetChildIndex(Me.pnlKosaihiMeisai, 0)
        Me.Controls.SetChildIndex(Me.pnlTitle, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine57, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine4, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuKosaiGaku1, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku1, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku4, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine8, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine9, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuKosaiGakuNo, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuSettaiSonkinSannyuGakuNo, 0)
        Me.Controls.SetChildIndex(Me.lblSonkinSannyuLimitGakuNo, 0)
        Me.Controls.SetChildIndex(Me.lblSonkinFusannyuGaku1, 0)
        Me.Controls.SetChildIndex(Me.lblSonkinFusannyuGakuNo, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine13, 0)
        Me.Controls.SetChildIndex(Me.lblShishuKousaiHiMeisai, 0)
        Me.Controls.SetChildIndex(Me.lblKousaiHi, 0)
        Me.Controls.SetChildIndex(Me.lblKojoHiyoGaku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine17, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuGaku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine15, 0)
        Me.Controls.SetChildIndex(Me.lblNumber7, 0)
        Me.Controls.SetChildIndex(Me.lblNumber6, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine2, 0)
        Me.Controls.SetChildIndex(Me.lblTani1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine5, 0)
        Me.Controls.SetChildIndex(Me.lblNumber5, 0)
        Me.Controls.SetChildIndex(Me.lblKamoku, 0)
        Me.Controls.SetChildIndex(Me.lblTani2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine18, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine10, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine12, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine11, 0)
        Me.Controls.SetChildIndex(Me.txtShishutsuKosaiGaku, 0)
        Me.Controls.SetChildIndex(Me.txtTeigakuKojoLimitGaku, 0)
        Me.Controls.SetChildIndex(Me.txtTeigakuKojoLimitTsuki, 0)
        Me.Controls.SetChildIndex(Me.txtSonkinFusannyuGaku, 0)
        Me.Controls.SetChildIndex(Me.txtSonkinSannyuLimitGaku, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuKosaiGaku2, 0)
        Me.Controls.SetChildIndex(Me.lblSonkinFusannyuGaku2, 0)
        Me.Controls.SetChildIndex(Me.lblKojoHiyoGakuNote, 0)
        Me.Controls.SetChildIndex(Me.gpbTeigakuKojoLimitFixGaku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine6, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku3, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine19, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine3, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuSettaiSonkinSannyuGaku1, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuSettaiSonkinSannyuGaku2, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuSettaiSonkinSannyuGaku4, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuSettaiSonkinSannyuGaku5, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine20, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine21, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGakuNo, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku6, 0)
        Me.Controls.SetChildIndex(Me.txtShishutsuSettaiSonkinSannyuGaku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine22, 0)
        Me.Controls.SetChildIndex(Me.lbllblSonkinSannyuLimitGaku2, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku5, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine23, 0)
        Me.Controls.SetChildIndex(Me.lblSettaiHi, 0)
        Me.Controls.SetChildIndex(Me.lblNumber8, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblShishutsuSettaiSonkinSannyuGaku3, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku7, 0)
        Me.Controls.SetChildIndex(Me.lblTeigakuKojoLimitGaku8, 0)
        Me.dgdKosaihiMeisai.ResumeLayout(False)
        CType(Me.shtKosaihiMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlKosaihiMeisai.ResumeLayout(False)
        Me.pnlKosaihiMeisaiSoto.ResumeLayout(False)
        CType(Me.txtKojoTaishoGaiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoGaiSettaiInshokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoGaiShishutsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoGaiSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShishutsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSettaiInshokuGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeigakuKojoLimitTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeigakuKojoLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShishutsuKosaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTeigakuKojoLimitFixGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTeigakuKojoLimitFixGaku.ResumeLayout(False)
        CType(Me.txtTeigakuKojoLimitFixGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShishutsuSettaiSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
