Partial Class frmHtsC06x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance427 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance428 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance433 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance435 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance436 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance437 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance438 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance467 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance469 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance472 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection28 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06x06))
        Dim sheetboxControlReportExportInfo2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim Appearance470 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance471 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance477 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance478 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtFusoku9Jo24KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblFusoku9Jo24KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo24KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo22KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblFusoku9Jo22KoKojogaku2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtFusoku9Jo8KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFusoku9Jo22KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblFusoku9Jo21To22KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo22KoKojogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFusoku9Jo21KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo21KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo21KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFusoku9Jo20KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo20KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo20KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFusoku9Jo19KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo19KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo19KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFusoku9Jo10KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo10KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo10KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo8KoKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo8KoKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSashihikiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSashihikiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKojoSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKojoSubTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShunyuSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShunyuSubTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShunyuSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.dgdKojoMeisai = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKojoMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdShunyuMeisai = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtShunyuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShunyuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTekiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFusoku9Jo24KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo8KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo22KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo21KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo20KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo19KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusoku9Jo10KoKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKojoMeisai.SuspendLayout()
        CType(Me.shtKojoMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdShunyuMeisai.SuspendLayout()
        CType(Me.shtShunyuMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 10
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance81.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance81
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(320, 20)
        Me.lblFrmTitle.TabIndex = 0
        Me.lblFrmTitle.Text = "第六号様式別表六　収入金額に関する計算書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo24KoKojogaku)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo24KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo24KoKojogaku)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.lblKojoTotalNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo22KoKojogaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.lblKojoTotal2)
        Me.pnlMain.Controls.Add(Me.txtKojoTotal)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo22KoKojogaku2No)
        Me.pnlMain.Controls.Add(Me.lblKojoTotal)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo8KoKojogaku)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo22KoKojogaku)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo21To22KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo22KoKojogaku2)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo21KoKojogaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo21KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo21KoKojogaku)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo20KoKojogaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo20KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo20KoKojogaku)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo19KoKojogaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo19KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo19KoKojogaku)
        Me.pnlMain.Controls.Add(Me.txtFusoku9Jo10KoKojogaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo10KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo10KoKojogaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo8KoKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo8KoKojogaku)
        Me.pnlMain.Controls.Add(Me.lblKojoMeisai)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblSashihikiTotal2)
        Me.pnlMain.Controls.Add(Me.txtSashihikiTotal)
        Me.pnlMain.Controls.Add(Me.lblSashihikiTotalNo)
        Me.pnlMain.Controls.Add(Me.lblSashihikiTotal1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.txtKojoSubTotal)
        Me.pnlMain.Controls.Add(Me.lblKojoSubTotalNo)
        Me.pnlMain.Controls.Add(Me.lblKojoSubTotal)
        Me.pnlMain.Controls.Add(Me.txtShunyuSubTotal)
        Me.pnlMain.Controls.Add(Me.lblShunyuSubTotalNo)
        Me.pnlMain.Controls.Add(Me.lblShunyuSubTotal)
        Me.pnlMain.Controls.Add(Me.dgdKojoMeisai)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.dgdShunyuMeisai)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.lblKingaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.lblShunyuMeisai)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.lblTekiyo)
        Me.pnlMain.Controls.Add(Me.lblMeisai)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2)
        Me.pnlMain.Controls.Add(Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly)
        Me.pnlMain.Location = New System.Drawing.Point(4, 33)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 471)
        Me.pnlMain.TabIndex = 0
        '
        'txtFusoku9Jo24KoKojogaku
        '
        Me.txtFusoku9Jo24KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo24KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo24KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo24KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo24KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo24KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo24KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo24KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo24KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo24KoKojogaku.Location = New System.Drawing.Point(693, 907)
        Me.txtFusoku9Jo24KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo24KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo24KoKojogaku.Name = "txtFusoku9Jo24KoKojogaku"
        Me.txtFusoku9Jo24KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo24KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo24KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo24KoKojogaku.TabIndex = 9
        Me.txtFusoku9Jo24KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo24KoKojogaku.Value = Nothing
        '
        'lblFusoku9Jo24KoKojogakuNo
        '
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo24KoKojogakuNo.Appearance = Appearance167
        Me.lblFusoku9Jo24KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo24KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo24KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo24KoKojogakuNo.Location = New System.Drawing.Point(397, 907)
        Me.lblFusoku9Jo24KoKojogakuNo.Name = "lblFusoku9Jo24KoKojogakuNo"
        Me.lblFusoku9Jo24KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo24KoKojogakuNo.TabIndex = 39
        Me.lblFusoku9Jo24KoKojogakuNo.Text = "⑫"
        '
        'lblFusoku9Jo24KoKojogaku
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo24KoKojogaku.Appearance = Appearance168
        Me.lblFusoku9Jo24KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo24KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo24KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFusoku9Jo24KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo24KoKojogaku.Location = New System.Drawing.Point(8, 907)
        Me.lblFusoku9Jo24KoKojogaku.Name = "lblFusoku9Jo24KoKojogaku"
        Me.lblFusoku9Jo24KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo24KoKojogaku.TabIndex = 40
        Me.lblFusoku9Jo24KoKojogaku.Text = "法附則第9条第24項の規定による控除額"
        '
        'txtFusoku9Jo8KoKojogakuShunyuKingakuOnly
        '
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Location = New System.Drawing.Point(693, 663)
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Name = "txtFusoku9Jo8KoKojogakuShunyuKingakuOnly"
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.TabIndex = 3
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly.Value = Nothing
        '
        'lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.Appearance = Appearance176
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.Location = New System.Drawing.Point(397, 664)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.Name = "lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo"
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.TabIndex = 36
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo.Text = "⑤"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 899)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine22.TabIndex = 35
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 864)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine21.TabIndex = 34
        Me.JalnorexLine21.TabStop = False
        '
        'lblKojoTotalNo
        '
        Appearance189.TextHAlignAsString = "Center"
        Appearance189.TextVAlignAsString = "Middle"
        Me.lblKojoTotalNo.Appearance = Appearance189
        Me.lblKojoTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTotalNo.Location = New System.Drawing.Point(397, 941)
        Me.lblKojoTotalNo.Name = "lblKojoTotalNo"
        Me.lblKojoTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoTotalNo.TabIndex = 33
        Me.lblKojoTotalNo.Text = "⑬"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine20.Location = New System.Drawing.Point(1, 829)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine20.TabIndex = 31
        Me.JalnorexLine20.TabStop = False
        '
        'lblFusoku9Jo22KoKojogaku
        '
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo22KoKojogaku.Appearance = Appearance193
        Me.lblFusoku9Jo22KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo22KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo22KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFusoku9Jo22KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo22KoKojogaku.Location = New System.Drawing.Point(8, 839)
        Me.lblFusoku9Jo22KoKojogaku.Name = "lblFusoku9Jo22KoKojogaku"
        Me.lblFusoku9Jo22KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo22KoKojogaku.TabIndex = 30
        Me.lblFusoku9Jo22KoKojogaku.Text = "法附則第9条第21項の規定による控除額"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine19.Location = New System.Drawing.Point(92, 550)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(733, 1)
        Me.JalnorexLine19.TabIndex = 0
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine17.Location = New System.Drawing.Point(92, 314)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(733, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 968)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'lblKojoTotal2
        '
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.lblKojoTotal2.Appearance = Appearance197
        Me.lblKojoTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTotal2.JustifyFull = True
        Me.lblKojoTotal2.Location = New System.Drawing.Point(138, 941)
        Me.lblKojoTotal2.Name = "lblKojoTotal2"
        Me.lblKojoTotal2.Size = New System.Drawing.Size(240, 20)
        Me.lblKojoTotal2.TabIndex = 0
        Me.lblKojoTotal2.Text = "③-④-⑤-⑥-⑦-⑧-⑨-⑩-⑪-⑫"
        '
        'txtKojoTotal
        '
        Me.txtKojoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoTotal.Location = New System.Drawing.Point(693, 941)
        Me.txtKojoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTotal.Name = "txtKojoTotal"
        Me.txtKojoTotal.ReadOnly = True
        Me.txtKojoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoTotal.Size = New System.Drawing.Size(125, 20)
        Me.txtKojoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTotal.TabIndex = 0
        Me.txtKojoTotal.TabStop = False
        Me.txtKojoTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoTotal.Value = Nothing
        '
        'lblFusoku9Jo22KoKojogaku2No
        '
        Appearance198.TextHAlignAsString = "Center"
        Appearance198.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo22KoKojogaku2No.Appearance = Appearance198
        Me.lblFusoku9Jo22KoKojogaku2No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo22KoKojogaku2No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo22KoKojogaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo22KoKojogaku2No.Location = New System.Drawing.Point(397, 873)
        Me.lblFusoku9Jo22KoKojogaku2No.Name = "lblFusoku9Jo22KoKojogaku2No"
        Me.lblFusoku9Jo22KoKojogaku2No.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo22KoKojogaku2No.TabIndex = 0
        Me.lblFusoku9Jo22KoKojogaku2No.Text = "⑪"
        '
        'lblKojoTotal
        '
        Appearance199.TextHAlignAsString = "Center"
        Appearance199.TextVAlignAsString = "Middle"
        Me.lblKojoTotal.Appearance = Appearance199
        Me.lblKojoTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTotal.Location = New System.Drawing.Point(7, 941)
        Me.lblKojoTotal.Name = "lblKojoTotal"
        Me.lblKojoTotal.Size = New System.Drawing.Size(145, 20)
        Me.lblKojoTotal.TabIndex = 0
        Me.lblKojoTotal.Text = "計"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 933)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine18.TabIndex = 29
        Me.JalnorexLine18.TabStop = False
        '
        'txtFusoku9Jo8KoKojogaku
        '
        Me.txtFusoku9Jo8KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo8KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo8KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo8KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo8KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo8KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo8KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo8KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo8KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo8KoKojogaku.Location = New System.Drawing.Point(693, 628)
        Me.txtFusoku9Jo8KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo8KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo8KoKojogaku.Name = "txtFusoku9Jo8KoKojogaku"
        Me.txtFusoku9Jo8KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo8KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo8KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo8KoKojogaku.TabIndex = 2
        Me.txtFusoku9Jo8KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo8KoKojogaku.Value = Nothing
        '
        'txtFusoku9Jo22KoKojogaku
        '
        Me.txtFusoku9Jo22KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo22KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo22KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo22KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo22KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo22KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo22KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo22KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo22KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo22KoKojogaku.Location = New System.Drawing.Point(693, 838)
        Me.txtFusoku9Jo22KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo22KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo22KoKojogaku.Name = "txtFusoku9Jo22KoKojogaku"
        Me.txtFusoku9Jo22KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo22KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo22KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo22KoKojogaku.TabIndex = 8
        Me.txtFusoku9Jo22KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo22KoKojogaku.Value = Nothing
        '
        'lblFusoku9Jo21To22KoKojogakuNo
        '
        Appearance233.TextHAlignAsString = "Center"
        Appearance233.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo21To22KoKojogakuNo.Appearance = Appearance233
        Me.lblFusoku9Jo21To22KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo21To22KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo21To22KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo21To22KoKojogakuNo.Location = New System.Drawing.Point(397, 839)
        Me.lblFusoku9Jo21To22KoKojogakuNo.Name = "lblFusoku9Jo21To22KoKojogakuNo"
        Me.lblFusoku9Jo21To22KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo21To22KoKojogakuNo.TabIndex = 0
        Me.lblFusoku9Jo21To22KoKojogakuNo.Text = "⑩"
        '
        'lblFusoku9Jo22KoKojogaku2
        '
        Appearance234.TextHAlignAsString = "Center"
        Appearance234.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo22KoKojogaku2.Appearance = Appearance234
        Me.lblFusoku9Jo22KoKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo22KoKojogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo22KoKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFusoku9Jo22KoKojogaku2.JustifyFull = True
        Me.lblFusoku9Jo22KoKojogaku2.Location = New System.Drawing.Point(8, 873)
        Me.lblFusoku9Jo22KoKojogaku2.Name = "lblFusoku9Jo22KoKojogaku2"
        Me.lblFusoku9Jo22KoKojogaku2.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo22KoKojogaku2.TabIndex = 0
        Me.lblFusoku9Jo22KoKojogaku2.Text = "法附則第9条第22項の規定による控除額"
        '
        'txtFusoku9Jo21KoKojogaku
        '
        Me.txtFusoku9Jo21KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo21KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo21KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo21KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo21KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo21KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo21KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo21KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo21KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo21KoKojogaku.Location = New System.Drawing.Point(693, 803)
        Me.txtFusoku9Jo21KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo21KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo21KoKojogaku.Name = "txtFusoku9Jo21KoKojogaku"
        Me.txtFusoku9Jo21KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo21KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo21KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo21KoKojogaku.TabIndex = 7
        Me.txtFusoku9Jo21KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo21KoKojogaku.Value = Nothing
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 795)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine16.TabIndex = 24
        Me.JalnorexLine16.TabStop = False
        '
        'lblFusoku9Jo21KoKojogakuNo
        '
        Appearance247.TextHAlignAsString = "Center"
        Appearance247.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo21KoKojogakuNo.Appearance = Appearance247
        Me.lblFusoku9Jo21KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo21KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo21KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo21KoKojogakuNo.Location = New System.Drawing.Point(397, 804)
        Me.lblFusoku9Jo21KoKojogakuNo.Name = "lblFusoku9Jo21KoKojogakuNo"
        Me.lblFusoku9Jo21KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo21KoKojogakuNo.TabIndex = 0
        Me.lblFusoku9Jo21KoKojogakuNo.Text = "⑨"
        '
        'lblFusoku9Jo21KoKojogaku
        '
        Appearance248.TextHAlignAsString = "Center"
        Appearance248.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo21KoKojogaku.Appearance = Appearance248
        Me.lblFusoku9Jo21KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo21KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo21KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFusoku9Jo21KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo21KoKojogaku.Location = New System.Drawing.Point(8, 804)
        Me.lblFusoku9Jo21KoKojogaku.Name = "lblFusoku9Jo21KoKojogaku"
        Me.lblFusoku9Jo21KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo21KoKojogaku.TabIndex = 0
        Me.lblFusoku9Jo21KoKojogaku.Text = "法附則第9条第20項の規定による控除額"
        '
        'txtFusoku9Jo20KoKojogaku
        '
        Me.txtFusoku9Jo20KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo20KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo20KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo20KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo20KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo20KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo20KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo20KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo20KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo20KoKojogaku.Location = New System.Drawing.Point(693, 768)
        Me.txtFusoku9Jo20KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo20KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo20KoKojogaku.Name = "txtFusoku9Jo20KoKojogaku"
        Me.txtFusoku9Jo20KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo20KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo20KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo20KoKojogaku.TabIndex = 6
        Me.txtFusoku9Jo20KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo20KoKojogaku.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 760)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine15.TabIndex = 20
        Me.JalnorexLine15.TabStop = False
        '
        'lblFusoku9Jo20KoKojogakuNo
        '
        Appearance211.TextHAlignAsString = "Center"
        Appearance211.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo20KoKojogakuNo.Appearance = Appearance211
        Me.lblFusoku9Jo20KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo20KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo20KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo20KoKojogakuNo.Location = New System.Drawing.Point(397, 769)
        Me.lblFusoku9Jo20KoKojogakuNo.Name = "lblFusoku9Jo20KoKojogakuNo"
        Me.lblFusoku9Jo20KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo20KoKojogakuNo.TabIndex = 0
        Me.lblFusoku9Jo20KoKojogakuNo.Text = "⑧"
        '
        'lblFusoku9Jo20KoKojogaku
        '
        Appearance212.TextHAlignAsString = "Center"
        Appearance212.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo20KoKojogaku.Appearance = Appearance212
        Me.lblFusoku9Jo20KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo20KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo20KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFusoku9Jo20KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo20KoKojogaku.Location = New System.Drawing.Point(8, 769)
        Me.lblFusoku9Jo20KoKojogaku.Name = "lblFusoku9Jo20KoKojogaku"
        Me.lblFusoku9Jo20KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo20KoKojogaku.TabIndex = 0
        Me.lblFusoku9Jo20KoKojogaku.Text = "法附則第9条第19項の規定による控除額"
        '
        'txtFusoku9Jo19KoKojogaku
        '
        Me.txtFusoku9Jo19KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo19KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo19KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo19KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo19KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo19KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo19KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo19KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo19KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo19KoKojogaku.Location = New System.Drawing.Point(693, 733)
        Me.txtFusoku9Jo19KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo19KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo19KoKojogaku.Name = "txtFusoku9Jo19KoKojogaku"
        Me.txtFusoku9Jo19KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo19KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo19KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo19KoKojogaku.TabIndex = 5
        Me.txtFusoku9Jo19KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo19KoKojogaku.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 725)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine14.TabIndex = 16
        Me.JalnorexLine14.TabStop = False
        '
        'lblFusoku9Jo19KoKojogakuNo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo19KoKojogakuNo.Appearance = Appearance13
        Me.lblFusoku9Jo19KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo19KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo19KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo19KoKojogakuNo.Location = New System.Drawing.Point(397, 734)
        Me.lblFusoku9Jo19KoKojogakuNo.Name = "lblFusoku9Jo19KoKojogakuNo"
        Me.lblFusoku9Jo19KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo19KoKojogakuNo.TabIndex = 0
        Me.lblFusoku9Jo19KoKojogakuNo.Text = "⑦"
        '
        'lblFusoku9Jo19KoKojogaku
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo19KoKojogaku.Appearance = Appearance15
        Me.lblFusoku9Jo19KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo19KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo19KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFusoku9Jo19KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo19KoKojogaku.Location = New System.Drawing.Point(8, 734)
        Me.lblFusoku9Jo19KoKojogaku.Name = "lblFusoku9Jo19KoKojogaku"
        Me.lblFusoku9Jo19KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo19KoKojogaku.TabIndex = 0
        Me.lblFusoku9Jo19KoKojogaku.Text = "法附則第9条第18項の規定による控除額"
        '
        'txtFusoku9Jo10KoKojogaku
        '
        Me.txtFusoku9Jo10KoKojogaku.BackColor = System.Drawing.Color.White
        Me.txtFusoku9Jo10KoKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusoku9Jo10KoKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusoku9Jo10KoKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFusoku9Jo10KoKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFusoku9Jo10KoKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo10KoKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo10KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusoku9Jo10KoKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusoku9Jo10KoKojogaku.Location = New System.Drawing.Point(693, 698)
        Me.txtFusoku9Jo10KoKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusoku9Jo10KoKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusoku9Jo10KoKojogaku.Name = "txtFusoku9Jo10KoKojogaku"
        Me.txtFusoku9Jo10KoKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusoku9Jo10KoKojogaku.Size = New System.Drawing.Size(125, 20)
        Me.txtFusoku9Jo10KoKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFusoku9Jo10KoKojogaku.TabIndex = 4
        Me.txtFusoku9Jo10KoKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusoku9Jo10KoKojogaku.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 690)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine13.TabIndex = 8
        Me.JalnorexLine13.TabStop = False
        '
        'lblFusoku9Jo10KoKojogakuNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo10KoKojogakuNo.Appearance = Appearance14
        Me.lblFusoku9Jo10KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo10KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo10KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo10KoKojogakuNo.Location = New System.Drawing.Point(397, 699)
        Me.lblFusoku9Jo10KoKojogakuNo.Name = "lblFusoku9Jo10KoKojogakuNo"
        Me.lblFusoku9Jo10KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo10KoKojogakuNo.TabIndex = 0
        Me.lblFusoku9Jo10KoKojogakuNo.Text = "⑥"
        '
        'lblFusoku9Jo10KoKojogaku
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo10KoKojogaku.Appearance = Appearance17
        Me.lblFusoku9Jo10KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo10KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo10KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo10KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo10KoKojogaku.Location = New System.Drawing.Point(8, 699)
        Me.lblFusoku9Jo10KoKojogaku.Name = "lblFusoku9Jo10KoKojogaku"
        Me.lblFusoku9Jo10KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo10KoKojogaku.TabIndex = 0
        Me.lblFusoku9Jo10KoKojogaku.Text = "法附則第9条第10項の規定による控除額"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine12.Location = New System.Drawing.Point(1, 655)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine12.TabIndex = 4
        Me.JalnorexLine12.TabStop = False
        '
        'lblFusoku9Jo8KoKojogakuNo
        '
        Appearance427.TextHAlignAsString = "Center"
        Appearance427.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo8KoKojogakuNo.Appearance = Appearance427
        Me.lblFusoku9Jo8KoKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo8KoKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo8KoKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusoku9Jo8KoKojogakuNo.Location = New System.Drawing.Point(397, 629)
        Me.lblFusoku9Jo8KoKojogakuNo.Name = "lblFusoku9Jo8KoKojogakuNo"
        Me.lblFusoku9Jo8KoKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblFusoku9Jo8KoKojogakuNo.TabIndex = 0
        Me.lblFusoku9Jo8KoKojogakuNo.Text = "④"
        '
        'lblFusoku9Jo8KoKojogaku
        '
        Appearance428.TextHAlignAsString = "Center"
        Appearance428.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo8KoKojogaku.Appearance = Appearance428
        Me.lblFusoku9Jo8KoKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo8KoKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo8KoKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFusoku9Jo8KoKojogaku.JustifyFull = True
        Me.lblFusoku9Jo8KoKojogaku.Location = New System.Drawing.Point(8, 629)
        Me.lblFusoku9Jo8KoKojogaku.Name = "lblFusoku9Jo8KoKojogaku"
        Me.lblFusoku9Jo8KoKojogaku.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo8KoKojogaku.TabIndex = 0
        Me.lblFusoku9Jo8KoKojogaku.Text = "法附則第9条第8項の規定による控除額(⑤に掲げるものを除く。)"
        '
        'lblKojoMeisai
        '
        Appearance433.TextHAlignAsString = "Center"
        Appearance433.TextVAlignAsString = "Middle"
        Me.lblKojoMeisai.Appearance = Appearance433
        Me.lblKojoMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMeisai.Location = New System.Drawing.Point(57, 365)
        Me.lblKojoMeisai.Name = "lblKojoMeisai"
        Me.lblKojoMeisai.Size = New System.Drawing.Size(25, 210)
        Me.lblKojoMeisai.TabIndex = 0
        Me.lblKojoMeisai.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "さ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "れ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 620)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'lblSashihikiTotal2
        '
        Appearance435.TextHAlignAsString = "Center"
        Appearance435.TextVAlignAsString = "Middle"
        Me.lblSashihikiTotal2.Appearance = Appearance435
        Me.lblSashihikiTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTotal2.JustifyFull = True
        Me.lblSashihikiTotal2.Location = New System.Drawing.Point(335, 593)
        Me.lblSashihikiTotal2.Name = "lblSashihikiTotal2"
        Me.lblSashihikiTotal2.Size = New System.Drawing.Size(50, 20)
        Me.lblSashihikiTotal2.TabIndex = 0
        Me.lblSashihikiTotal2.Text = "①-②"
        '
        'txtSashihikiTotal
        '
        Me.txtSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTotal.Location = New System.Drawing.Point(693, 593)
        Me.txtSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTotal.Name = "txtSashihikiTotal"
        Me.txtSashihikiTotal.ReadOnly = True
        Me.txtSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiTotal.Size = New System.Drawing.Size(125, 20)
        Me.txtSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.TabIndex = 0
        Me.txtSashihikiTotal.TabStop = False
        Me.txtSashihikiTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiTotal.Value = Nothing
        '
        'lblSashihikiTotalNo
        '
        Appearance436.TextHAlignAsString = "Center"
        Appearance436.TextVAlignAsString = "Middle"
        Me.lblSashihikiTotalNo.Appearance = Appearance436
        Me.lblSashihikiTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTotalNo.Location = New System.Drawing.Point(397, 594)
        Me.lblSashihikiTotalNo.Name = "lblSashihikiTotalNo"
        Me.lblSashihikiTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblSashihikiTotalNo.TabIndex = 0
        Me.lblSashihikiTotalNo.Text = "③"
        '
        'lblSashihikiTotal1
        '
        Appearance437.TextHAlignAsString = "Center"
        Appearance437.TextVAlignAsString = "Middle"
        Me.lblSashihikiTotal1.Appearance = Appearance437
        Me.lblSashihikiTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTotal1.JustifyFull = True
        Me.lblSashihikiTotal1.Location = New System.Drawing.Point(138, 594)
        Me.lblSashihikiTotal1.Name = "lblSashihikiTotal1"
        Me.lblSashihikiTotal1.Size = New System.Drawing.Size(134, 20)
        Me.lblSashihikiTotal1.TabIndex = 0
        Me.lblSashihikiTotal1.Text = "差引計"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine10.Location = New System.Drawing.Point(47, 585)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(777, 1)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'txtKojoSubTotal
        '
        Me.txtKojoSubTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoSubTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoSubTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoSubTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoSubTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoSubTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoSubTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoSubTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoSubTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoSubTotal.Location = New System.Drawing.Point(693, 558)
        Me.txtKojoSubTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoSubTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoSubTotal.Name = "txtKojoSubTotal"
        Me.txtKojoSubTotal.ReadOnly = True
        Me.txtKojoSubTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoSubTotal.Size = New System.Drawing.Size(125, 20)
        Me.txtKojoSubTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoSubTotal.TabIndex = 0
        Me.txtKojoSubTotal.TabStop = False
        Me.txtKojoSubTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoSubTotal.Value = Nothing
        '
        'lblKojoSubTotalNo
        '
        Appearance438.TextHAlignAsString = "Center"
        Appearance438.TextVAlignAsString = "Middle"
        Me.lblKojoSubTotalNo.Appearance = Appearance438
        Me.lblKojoSubTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoSubTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoSubTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoSubTotalNo.Location = New System.Drawing.Point(397, 559)
        Me.lblKojoSubTotalNo.Name = "lblKojoSubTotalNo"
        Me.lblKojoSubTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoSubTotalNo.TabIndex = 0
        Me.lblKojoSubTotalNo.Text = "②"
        '
        'lblKojoSubTotal
        '
        Appearance467.TextHAlignAsString = "Center"
        Appearance467.TextVAlignAsString = "Middle"
        Me.lblKojoSubTotal.Appearance = Appearance467
        Me.lblKojoSubTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoSubTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoSubTotal.Location = New System.Drawing.Point(98, 559)
        Me.lblKojoSubTotal.Name = "lblKojoSubTotal"
        Me.lblKojoSubTotal.Size = New System.Drawing.Size(319, 20)
        Me.lblKojoSubTotal.TabIndex = 0
        Me.lblKojoSubTotal.Text = "計"
        '
        'txtShunyuSubTotal
        '
        Me.txtShunyuSubTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuSubTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuSubTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuSubTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuSubTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuSubTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuSubTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShunyuSubTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuSubTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShunyuSubTotal.Location = New System.Drawing.Point(693, 322)
        Me.txtShunyuSubTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuSubTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuSubTotal.Name = "txtShunyuSubTotal"
        Me.txtShunyuSubTotal.ReadOnly = True
        Me.txtShunyuSubTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuSubTotal.Size = New System.Drawing.Size(125, 20)
        Me.txtShunyuSubTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuSubTotal.TabIndex = 0
        Me.txtShunyuSubTotal.TabStop = False
        Me.txtShunyuSubTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShunyuSubTotal.Value = Nothing
        '
        'lblShunyuSubTotalNo
        '
        Appearance469.TextHAlignAsString = "Center"
        Appearance469.TextVAlignAsString = "Middle"
        Me.lblShunyuSubTotalNo.Appearance = Appearance469
        Me.lblShunyuSubTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuSubTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuSubTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuSubTotalNo.Location = New System.Drawing.Point(397, 322)
        Me.lblShunyuSubTotalNo.Name = "lblShunyuSubTotalNo"
        Me.lblShunyuSubTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShunyuSubTotalNo.TabIndex = 0
        Me.lblShunyuSubTotalNo.Text = "①"
        '
        'lblShunyuSubTotal
        '
        Appearance472.TextHAlignAsString = "Center"
        Appearance472.TextVAlignAsString = "Middle"
        Me.lblShunyuSubTotal.Appearance = Appearance472
        Me.lblShunyuSubTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuSubTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuSubTotal.Location = New System.Drawing.Point(99, 322)
        Me.lblShunyuSubTotal.Name = "lblShunyuSubTotal"
        Me.lblShunyuSubTotal.Size = New System.Drawing.Size(319, 20)
        Me.lblShunyuSubTotal.TabIndex = 0
        Me.lblShunyuSubTotal.Text = "計"
        '
        'dgdKojoMeisai
        '
        Me.dgdKojoMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKojoMeisai.Controls.Add(Me.shtKojoMeisai)
        Me.dgdKojoMeisai.KeepHighlighted = False
        Me.dgdKojoMeisai.Location = New System.Drawing.Point(93, 351)
        Me.dgdKojoMeisai.Name = "dgdKojoMeisai"
        Me.dgdKojoMeisai.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKojoMeisai.ShowTabs = False
        Me.dgdKojoMeisai.Size = New System.Drawing.Size(732, 200)
        Me.dgdKojoMeisai.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKojoMeisai.TabIndex = 1
        '
        'shtKojoMeisai
        '
        Me.shtKojoMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKojoMeisai.CustomToolTipInfo = SheetToolTipDataCollection28
        Me.shtKojoMeisai.Data = CType(resources.GetObject("shtKojoMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKojoMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtKojoMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKojoMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKojoMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtKojoMeisai.Name = "shtKojoMeisai"
        Me.shtKojoMeisai.Size = New System.Drawing.Size(732, 200)
        Me.shtKojoMeisai.TabIndex = 1
        Me.shtKojoMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(47, 349)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(777, 2)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'dgdShunyuMeisai
        '
        Me.dgdShunyuMeisai.AllowTabsResize = False
        Me.dgdShunyuMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdShunyuMeisai.Controls.Add(Me.shtShunyuMeisai)
        Me.dgdShunyuMeisai.KeepHighlighted = False
        Me.dgdShunyuMeisai.Location = New System.Drawing.Point(93, 35)
        Me.dgdShunyuMeisai.Name = "dgdShunyuMeisai"
        Me.dgdShunyuMeisai.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShunyuMeisai.ShowTabs = False
        Me.dgdShunyuMeisai.Size = New System.Drawing.Size(732, 280)
        Me.dgdShunyuMeisai.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShunyuMeisai.TabIndex = 0
        '
        'shtShunyuMeisai
        '
        Me.shtShunyuMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtShunyuMeisai.CustomToolTipInfo = sheetboxControlReportExportInfo2
        Me.shtShunyuMeisai.Data = CType(resources.GetObject("shtShunyuMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShunyuMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtShunyuMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShunyuMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShunyuMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtShunyuMeisai.Name = "shtShunyuMeisai"
        Me.shtShunyuMeisai.Size = New System.Drawing.Size(732, 280)
        Me.shtShunyuMeisai.TabIndex = 0
        Me.shtShunyuMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine8.Location = New System.Drawing.Point(92, 34)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 552)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine7.Location = New System.Drawing.Point(47, 34)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(777, 1)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        '
        'lblKingaku
        '
        Appearance470.TextHAlignAsString = "Center"
        Appearance470.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance470
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.Location = New System.Drawing.Point(576, 8)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(105, 20)
        Me.lblKingaku.TabIndex = 0
        Me.lblKingaku.Text = "金額"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine6.Location = New System.Drawing.Point(422, 1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 967)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        '
        'lblShunyuMeisai
        '
        Appearance471.TextHAlignAsString = "Center"
        Appearance471.TextVAlignAsString = "Middle"
        Me.lblShunyuMeisai.Appearance = Appearance471
        Me.lblShunyuMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuMeisai.Location = New System.Drawing.Point(57, 41)
        Me.lblShunyuMeisai.Name = "lblShunyuMeisai"
        Me.lblShunyuMeisai.Size = New System.Drawing.Size(25, 301)
        Me.lblShunyuMeisai.TabIndex = 0
        Me.lblShunyuMeisai.Text = "収" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "総" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine5.Location = New System.Drawing.Point(47, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 621)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'lblTekiyo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance18
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(189, 8)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(105, 20)
        Me.lblTekiyo.TabIndex = 0
        Me.lblTekiyo.Text = "摘要"
        '
        'lblMeisai
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblMeisai.Appearance = Appearance16
        Me.lblMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai.Location = New System.Drawing.Point(12, 8)
        Me.lblMeisai.Name = "lblMeisai"
        Me.lblMeisai.Size = New System.Drawing.Size(25, 606)
        Me.lblMeisai.TabIndex = 0
        Me.lblMeisai.Text = "法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "第" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "七　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "十" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "二" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "条" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "二" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "十" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "四" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "二" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "第" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "規" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "収" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 967)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 968)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Win
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2
        '
        Appearance477.TextHAlignAsString = "Center"
        Appearance477.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.Appearance = Appearance477
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.JustifyFull = True
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.Location = New System.Drawing.Point(8, 674)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.Name = "lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2"
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.TabIndex = 0
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2.Text = "(政令附則第6条の2第2項第1号ロ及びハに定める収入金額に係るものに限る。)"
        '
        'lblFusoku9Jo8KoKojogakuShunyuKingakuOnly
        '
        Appearance478.TextHAlignAsString = "Center"
        Appearance478.TextVAlignAsString = "Middle"
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.Appearance = Appearance478
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.JustifyFull = True
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.Location = New System.Drawing.Point(8, 655)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.Name = "lblFusoku9Jo8KoKojogakuShunyuKingakuOnly"
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.Size = New System.Drawing.Size(370, 20)
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.TabIndex = 0
        Me.lblFusoku9Jo8KoKojogakuShunyuKingakuOnly.Text = "法附則第9条第8項の規定による控除額"
        '
        'frmHtsC06x06
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x06"
        Me.ReportClassName = New String() {"HtsC06x06Edit"}
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFusoku9Jo24KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo8KoKojogakuShunyuKingakuOnly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo8KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo22KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo21KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo20KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo19KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusoku9Jo10KoKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKojoMeisai.ResumeLayout(False)
        CType(Me.shtKojoMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdShunyuMeisai.ResumeLayout(False)
        CType(Me.shtShunyuMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
