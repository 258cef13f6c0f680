Option Explicit On

Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x04))
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbYenExchangeRateKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.optYenExchangeRateKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optYenExchangeRateKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlFooter = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGengakuMinashiKojoForeignHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtGengakuNofuKojoForeignHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGengakuNofuKojoForeignHojinZeigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGengakuNofuKojoForeignHojinZeigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGengakuNofuKojoForeignHojinZeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtMinashiKojoForeignHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiKojoForeignHojinZeigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiKojoForeignHojinZeigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiKojoForeignHojinZeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofuKojoForeignHojinZeigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofuKojoForeignHojinZeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtNofuKojoForeignHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblNofuKojoForeignHojinZeigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.guiShotokuShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.guiZeishumoku = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.guiTsukaTani = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpbYenExchangeRateKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYenExchangeRateKbn.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        CType(Me.txtGengakuMinashiKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGengakuNofuKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinashiKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdMeisai.SuspendLayout()
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 7
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance61.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance61
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(6, 518)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 112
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
        'lblFrmTitle
        '
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblFrmTitle.Appearance = Appearance68
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(596, 16)
        Me.lblFrmTitle.TabIndex = 113
        Me.lblFrmTitle.Text = "別表六(四)　控除対象外国法人税額に関する明細書"
        '
        'gpbYenExchangeRateKbn
        '
        Me.gpbYenExchangeRateKbn.Controls.Add(Me.optYenExchangeRateKbn1)
        Me.gpbYenExchangeRateKbn.Controls.Add(Me.optYenExchangeRateKbn0)
        Appearance73.ForeColor = System.Drawing.Color.Blue
        Me.gpbYenExchangeRateKbn.HeaderAppearance = Appearance73
        Me.gpbYenExchangeRateKbn.Location = New System.Drawing.Point(8, 28)
        Me.gpbYenExchangeRateKbn.Name = "gpbYenExchangeRateKbn"
        Me.gpbYenExchangeRateKbn.Size = New System.Drawing.Size(240, 48)
        Me.gpbYenExchangeRateKbn.TabIndex = 0
        Me.gpbYenExchangeRateKbn.Text = "外国為替相場による円換算"
        '
        'optYenExchangeRateKbn1
        '
        Me.optYenExchangeRateKbn1.Location = New System.Drawing.Point(123, 18)
        Me.optYenExchangeRateKbn1.Name = "optYenExchangeRateKbn1"
        Me.optYenExchangeRateKbn1.Size = New System.Drawing.Size(92, 24)
        Me.optYenExchangeRateKbn1.TabIndex = 1
        Me.optYenExchangeRateKbn1.Text = "円換算する"
        '
        'optYenExchangeRateKbn0
        '
        Me.optYenExchangeRateKbn0.Location = New System.Drawing.Point(16, 18)
        Me.optYenExchangeRateKbn0.Name = "optYenExchangeRateKbn0"
        Me.optYenExchangeRateKbn0.Size = New System.Drawing.Size(104, 24)
        Me.optYenExchangeRateKbn0.TabIndex = 0
        Me.optYenExchangeRateKbn0.Text = "円換算しない"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.pnlFooter)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.dgdMeisai)
        Me.pnlMain.Location = New System.Drawing.Point(4, 78)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 418)
        Me.pnlMain.TabIndex = 1
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(824, 2)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1147)
        Me.JalnorexLine3.TabIndex = 72
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1147)
        Me.JalnorexLine2.TabIndex = 71
        Me.JalnorexLine2.TabStop = False
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.JalnorexLine13)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine12)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine4)
        Me.pnlFooter.Controls.Add(Me.txtGengakuMinashiKojoForeignHojinZeigaku)
        Me.pnlFooter.Controls.Add(Me.lblYen4)
        Me.pnlFooter.Controls.Add(Me.lblGengakuMinashiKojoForeignHojinZeigaku4)
        Me.pnlFooter.Controls.Add(Me.lblGengakuMinashiKojoForeignHojinZeigaku3)
        Me.pnlFooter.Controls.Add(Me.lblGengakuMinashiKojoForeignHojinZeigaku1)
        Me.pnlFooter.Controls.Add(Me.txtGengakuNofuKojoForeignHojinZeigaku)
        Me.pnlFooter.Controls.Add(Me.lblYen3)
        Me.pnlFooter.Controls.Add(Me.lblGengakuNofuKojoForeignHojinZeigaku4)
        Me.pnlFooter.Controls.Add(Me.lblGengakuNofuKojoForeignHojinZeigaku3)
        Me.pnlFooter.Controls.Add(Me.lblGengakuNofuKojoForeignHojinZeigaku1)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine10)
        Me.pnlFooter.Controls.Add(Me.txtMinashiKojoForeignHojinZeigaku)
        Me.pnlFooter.Controls.Add(Me.lblYen2)
        Me.pnlFooter.Controls.Add(Me.lblMinashiKojoForeignHojinZeigaku4)
        Me.pnlFooter.Controls.Add(Me.lblMinashiKojoForeignHojinZeigaku3)
        Me.pnlFooter.Controls.Add(Me.lblMinashiKojoForeignHojinZeigaku1)
        Me.pnlFooter.Controls.Add(Me.lblNofuKojoForeignHojinZeigaku3)
        Me.pnlFooter.Controls.Add(Me.lblNofuKojoForeignHojinZeigaku1)
        Me.pnlFooter.Controls.Add(Me.lblYen1)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine9)
        Me.pnlFooter.Controls.Add(Me.txtNofuKojoForeignHojinZeigaku)
        Me.pnlFooter.Controls.Add(Me.lblNofuKojoForeignHojinZeigaku4)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine7)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine6)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine5)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine8)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine11)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 1149)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(826, 122)
        Me.pnlFooter.TabIndex = 2122
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(824, 1)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(2, 119)
        Me.JalnorexLine13.TabIndex = 2183
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 119)
        Me.JalnorexLine12.TabIndex = 2182
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.[Single]
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 120)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine4.TabIndex = 2181
        Me.JalnorexLine4.TabStop = False
        '
        'txtGengakuMinashiKojoForeignHojinZeigaku
        '
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Location = New System.Drawing.Point(706, 83)
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Name = "txtGengakuMinashiKojoForeignHojinZeigaku"
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.ReadOnly = True
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.TabIndex = 6
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.TabStop = False
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtGengakuMinashiKojoForeignHojinZeigaku.Value = Nothing
        '
        'lblYen4
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance91
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(803, 67)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(18, 15)
        Me.lblYen4.TabIndex = 2179
        Me.lblYen4.Text = "円"
        '
        'lblGengakuMinashiKojoForeignHojinZeigaku4
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.Appearance = Appearance1
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.Location = New System.Drawing.Point(675, 63)
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.Name = "lblGengakuMinashiKojoForeignHojinZeigaku4"
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.Size = New System.Drawing.Size(23, 60)
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.TabIndex = 2178
        Me.lblGengakuMinashiKojoForeignHojinZeigaku4.Text = "32"
        '
        'lblGengakuMinashiKojoForeignHojinZeigaku3
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.Appearance = Appearance2
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.JustifyPaddingLeft = 5
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.JustifyPaddingRight = 5
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.Location = New System.Drawing.Point(412, 96)
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.Name = "lblGengakuMinashiKojoForeignHojinZeigaku3"
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.Size = New System.Drawing.Size(262, 20)
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.TabIndex = 2177
        Me.lblGengakuMinashiKojoForeignHojinZeigaku3.Text = "((28)欄の合計)"
        '
        'lblGengakuMinashiKojoForeignHojinZeigaku1
        '
        Appearance45.TextVAlignAsString = "Bottom"
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.Appearance = Appearance45
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.JustifyFull = True
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.Location = New System.Drawing.Point(412, 72)
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.Name = "lblGengakuMinashiKojoForeignHojinZeigaku1"
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.Size = New System.Drawing.Size(262, 20)
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.TabIndex = 2175
        Me.lblGengakuMinashiKojoForeignHojinZeigaku1.Text = "減額されたみなし納付控除対象外国法人税額"
        '
        'txtGengakuNofuKojoForeignHojinZeigaku
        '
        Me.txtGengakuNofuKojoForeignHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGengakuNofuKojoForeignHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGengakuNofuKojoForeignHojinZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGengakuNofuKojoForeignHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGengakuNofuKojoForeignHojinZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGengakuNofuKojoForeignHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGengakuNofuKojoForeignHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Location = New System.Drawing.Point(706, 22)
        Me.txtGengakuNofuKojoForeignHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGengakuNofuKojoForeignHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Name = "txtGengakuNofuKojoForeignHojinZeigaku"
        Me.txtGengakuNofuKojoForeignHojinZeigaku.ReadOnly = True
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGengakuNofuKojoForeignHojinZeigaku.TabIndex = 5
        Me.txtGengakuNofuKojoForeignHojinZeigaku.TabStop = False
        Me.txtGengakuNofuKojoForeignHojinZeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtGengakuNofuKojoForeignHojinZeigaku.Value = Nothing
        '
        'lblYen3
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance89
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(803, 6)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(18, 15)
        Me.lblYen3.TabIndex = 2173
        Me.lblYen3.Text = "円"
        '
        'lblGengakuNofuKojoForeignHojinZeigaku4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.Appearance = Appearance3
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.Location = New System.Drawing.Point(675, 2)
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.Name = "lblGengakuNofuKojoForeignHojinZeigaku4"
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.Size = New System.Drawing.Size(23, 60)
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.TabIndex = 2171
        Me.lblGengakuNofuKojoForeignHojinZeigaku4.Text = "31"
        '
        'lblGengakuNofuKojoForeignHojinZeigaku3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.Appearance = Appearance4
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.JustifyPaddingLeft = 5
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.JustifyPaddingRight = 5
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.Location = New System.Drawing.Point(412, 36)
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.Name = "lblGengakuNofuKojoForeignHojinZeigaku3"
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.Size = New System.Drawing.Size(262, 20)
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.TabIndex = 2170
        Me.lblGengakuNofuKojoForeignHojinZeigaku3.Text = "((25)欄の合計)"
        '
        'lblGengakuNofuKojoForeignHojinZeigaku1
        '
        Appearance46.TextVAlignAsString = "Bottom"
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.Appearance = Appearance46
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.JustifyFull = True
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.Location = New System.Drawing.Point(412, 12)
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.Name = "lblGengakuNofuKojoForeignHojinZeigaku1"
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.Size = New System.Drawing.Size(262, 20)
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.TabIndex = 2168
        Me.lblGengakuNofuKojoForeignHojinZeigaku1.Text = "減額された納付控除対象外国法人税額"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine10.Location = New System.Drawing.Point(674, 1)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine10.TabIndex = 2167
        Me.JalnorexLine10.TabStop = False
        '
        'txtMinashiKojoForeignHojinZeigaku
        '
        Me.txtMinashiKojoForeignHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinashiKojoForeignHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinashiKojoForeignHojinZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtMinashiKojoForeignHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMinashiKojoForeignHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinashiKojoForeignHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMinashiKojoForeignHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMinashiKojoForeignHojinZeigaku.Location = New System.Drawing.Point(292, 83)
        Me.txtMinashiKojoForeignHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMinashiKojoForeignHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMinashiKojoForeignHojinZeigaku.Name = "txtMinashiKojoForeignHojinZeigaku"
        Me.txtMinashiKojoForeignHojinZeigaku.ReadOnly = True
        Me.txtMinashiKojoForeignHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinashiKojoForeignHojinZeigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtMinashiKojoForeignHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinashiKojoForeignHojinZeigaku.TabIndex = 4
        Me.txtMinashiKojoForeignHojinZeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtMinashiKojoForeignHojinZeigaku.Value = Nothing
        '
        'lblYen2
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance67
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(390, 67)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(18, 15)
        Me.lblYen2.TabIndex = 2165
        Me.lblYen2.Text = "円"
        '
        'lblMinashiKojoForeignHojinZeigaku4
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMinashiKojoForeignHojinZeigaku4.Appearance = Appearance5
        Me.lblMinashiKojoForeignHojinZeigaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMinashiKojoForeignHojinZeigaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMinashiKojoForeignHojinZeigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiKojoForeignHojinZeigaku4.Location = New System.Drawing.Point(263, 63)
        Me.lblMinashiKojoForeignHojinZeigaku4.Name = "lblMinashiKojoForeignHojinZeigaku4"
        Me.lblMinashiKojoForeignHojinZeigaku4.Size = New System.Drawing.Size(23, 60)
        Me.lblMinashiKojoForeignHojinZeigaku4.TabIndex = 2164
        Me.lblMinashiKojoForeignHojinZeigaku4.Text = "30"
        '
        'lblMinashiKojoForeignHojinZeigaku3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblMinashiKojoForeignHojinZeigaku3.Appearance = Appearance7
        Me.lblMinashiKojoForeignHojinZeigaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMinashiKojoForeignHojinZeigaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMinashiKojoForeignHojinZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiKojoForeignHojinZeigaku3.JustifyPaddingLeft = 5
        Me.lblMinashiKojoForeignHojinZeigaku3.JustifyPaddingRight = 5
        Me.lblMinashiKojoForeignHojinZeigaku3.Location = New System.Drawing.Point(1, 96)
        Me.lblMinashiKojoForeignHojinZeigaku3.Name = "lblMinashiKojoForeignHojinZeigaku3"
        Me.lblMinashiKojoForeignHojinZeigaku3.Size = New System.Drawing.Size(261, 20)
        Me.lblMinashiKojoForeignHojinZeigaku3.TabIndex = 2163
        Me.lblMinashiKojoForeignHojinZeigaku3.Text = "((22)欄又は(27)欄の合計)"
        '
        'lblMinashiKojoForeignHojinZeigaku1
        '
        Appearance48.TextVAlignAsString = "Bottom"
        Me.lblMinashiKojoForeignHojinZeigaku1.Appearance = Appearance48
        Me.lblMinashiKojoForeignHojinZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMinashiKojoForeignHojinZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMinashiKojoForeignHojinZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiKojoForeignHojinZeigaku1.JustifyFull = True
        Me.lblMinashiKojoForeignHojinZeigaku1.Location = New System.Drawing.Point(1, 72)
        Me.lblMinashiKojoForeignHojinZeigaku1.Name = "lblMinashiKojoForeignHojinZeigaku1"
        Me.lblMinashiKojoForeignHojinZeigaku1.Size = New System.Drawing.Size(261, 20)
        Me.lblMinashiKojoForeignHojinZeigaku1.TabIndex = 2161
        Me.lblMinashiKojoForeignHojinZeigaku1.Text = "納付したとみなされる控除対象外国法人税額"
        '
        'lblNofuKojoForeignHojinZeigaku3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Top"
        Me.lblNofuKojoForeignHojinZeigaku3.Appearance = Appearance16
        Me.lblNofuKojoForeignHojinZeigaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuKojoForeignHojinZeigaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuKojoForeignHojinZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZeigaku3.JustifyPaddingLeft = 5
        Me.lblNofuKojoForeignHojinZeigaku3.JustifyPaddingRight = 5
        Me.lblNofuKojoForeignHojinZeigaku3.Location = New System.Drawing.Point(1, 36)
        Me.lblNofuKojoForeignHojinZeigaku3.Name = "lblNofuKojoForeignHojinZeigaku3"
        Me.lblNofuKojoForeignHojinZeigaku3.Size = New System.Drawing.Size(261, 20)
        Me.lblNofuKojoForeignHojinZeigaku3.TabIndex = 2160
        Me.lblNofuKojoForeignHojinZeigaku3.Text = "((21)欄又は(24)欄の合計)"
        '
        'lblNofuKojoForeignHojinZeigaku1
        '
        Appearance49.TextVAlignAsString = "Bottom"
        Me.lblNofuKojoForeignHojinZeigaku1.Appearance = Appearance49
        Me.lblNofuKojoForeignHojinZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuKojoForeignHojinZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuKojoForeignHojinZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZeigaku1.JustifyFull = True
        Me.lblNofuKojoForeignHojinZeigaku1.Location = New System.Drawing.Point(1, 12)
        Me.lblNofuKojoForeignHojinZeigaku1.Name = "lblNofuKojoForeignHojinZeigaku1"
        Me.lblNofuKojoForeignHojinZeigaku1.Size = New System.Drawing.Size(261, 20)
        Me.lblNofuKojoForeignHojinZeigaku1.TabIndex = 2158
        Me.lblNofuKojoForeignHojinZeigaku1.Text = "納付した控除対象外国法人税額"
        '
        'lblYen1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance6
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(390, 6)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(18, 15)
        Me.lblYen1.TabIndex = 2157
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine9.Location = New System.Drawing.Point(411, 1)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine9.TabIndex = 2156
        Me.JalnorexLine9.TabStop = False
        '
        'txtNofuKojoForeignHojinZeigaku
        '
        Me.txtNofuKojoForeignHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNofuKojoForeignHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuKojoForeignHojinZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNofuKojoForeignHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKojoForeignHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKojoForeignHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKojoForeignHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKojoForeignHojinZeigaku.Location = New System.Drawing.Point(293, 22)
        Me.txtNofuKojoForeignHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKojoForeignHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKojoForeignHojinZeigaku.Name = "txtNofuKojoForeignHojinZeigaku"
        Me.txtNofuKojoForeignHojinZeigaku.ReadOnly = True
        Me.txtNofuKojoForeignHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuKojoForeignHojinZeigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtNofuKojoForeignHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKojoForeignHojinZeigaku.TabIndex = 3
        Me.txtNofuKojoForeignHojinZeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNofuKojoForeignHojinZeigaku.Value = Nothing
        '
        'lblNofuKojoForeignHojinZeigaku4
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblNofuKojoForeignHojinZeigaku4.Appearance = Appearance17
        Me.lblNofuKojoForeignHojinZeigaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuKojoForeignHojinZeigaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuKojoForeignHojinZeigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZeigaku4.Location = New System.Drawing.Point(263, 2)
        Me.lblNofuKojoForeignHojinZeigaku4.Name = "lblNofuKojoForeignHojinZeigaku4"
        Me.lblNofuKojoForeignHojinZeigaku4.Size = New System.Drawing.Size(23, 60)
        Me.lblNofuKojoForeignHojinZeigaku4.TabIndex = 2153
        Me.lblNofuKojoForeignHojinZeigaku4.Text = "29"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine7.Location = New System.Drawing.Point(262, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine7.TabIndex = 2152
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.[Single]
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine6.TabIndex = 2151
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.[Single]
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine5.TabIndex = 2150
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine8.Location = New System.Drawing.Point(286, 1)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine8.TabIndex = 2154
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine11.Location = New System.Drawing.Point(698, 1)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine11.TabIndex = 2172
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.[Single]
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine1.TabIndex = 70
        Me.JalnorexLine1.TabStop = False
        '
        'dgdMeisai
        '
        Me.dgdMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdMeisai.Controls.Add(Me.shtMeisai)
        Me.dgdMeisai.KeepHighlighted = False
        Me.dgdMeisai.Location = New System.Drawing.Point(1, 0)
        Me.dgdMeisai.Name = "dgdMeisai"
        Me.dgdMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdMeisai.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.HorizontalAndVertical
        Me.dgdMeisai.ShowTabs = False
        Me.dgdMeisai.Size = New System.Drawing.Size(824, 1149)
        Me.dgdMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdMeisai.TabIndex = 2
        '
        'shtMeisai
        '
        Me.shtMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtMeisai.Data = CType(resources.GetObject("shtMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtMeisai.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.ToRight
        Me.shtMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.KoteiHelp
        Me.shtMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtMeisai.Name = "shtMeisai"
        Me.shtMeisai.Size = New System.Drawing.Size(824, 1132)
        Me.shtMeisai.TabIndex = 0
        Me.shtMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'guiShotokuShurui
        '
        Me.guiShotokuShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.guiShotokuShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShotokuShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShotokuShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShotokuShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShotokuShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'guiZeishumoku
        '
        Me.guiZeishumoku.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.guiZeishumoku.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiZeishumoku.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiZeishumoku.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiZeishumoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiZeishumoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'guiTsukaTani
        '
        Me.guiTsukaTani.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.guiTsukaTani.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiTsukaTani.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTsukaTani.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiTsukaTani.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTsukaTani.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsB06x04
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.gpbYenExchangeRateKbn)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Name = "frmHtsB06x04"
        Me.ReportClassName = New String() {"HtsB06x04Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbYenExchangeRateKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbYenExchangeRateKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYenExchangeRateKbn.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        CType(Me.txtGengakuMinashiKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGengakuNofuKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinashiKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdMeisai.ResumeLayout(False)
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
