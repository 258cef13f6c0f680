Partial Class frmHtsSaigaiSonshitsu
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsSaigaiSonshitsu))
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Me.pnlSaigaiSonshitsuMeisaiFooter = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHokenKinOrSongaiBaishoKinTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSonshitsuGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokubetsuKanjoTotalGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHigaiBoshiGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHigaiKaifukuHiyouGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokubetsuKanjo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShisanMesshitsuGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokubetsuKanjoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTokubetsuKanjoTotalJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSaigaiSonshitsuMeisaiHeader = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHokenKinOrSongaiBaishoKinGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHokenKinOrSongaiBaishoKinGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHokenKinOrSongaiBaishoKinGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonshitsuGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiBoshiGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiBoshiGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiBoshiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiBoshiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiBoshiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiKaifukuHiyouGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiKaifukuHiyouGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiKaifukuHiyouGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHigaiKaifukuHiyouGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanMesshitsuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanMesshitsuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonshitsuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiMaeChoboGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiMaeChoboGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShisanShurui = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShisanMesshitsuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSaigaiSonshitsuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdSaigaiSonshitsuMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSaigaiSonshitsuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.pnlSaigaiSonshitsuMeisaiFooter.SuspendLayout()
        CType(Me.txtHokenKinOrSongaiBaishoKinTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonshitsuGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuKanjoTotalGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHigaiBoshiGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHigaiKaifukuHiyouGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisanMesshitsuGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuKanjoTotalJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSaigaiSonshitsuMeisaiHeader.SuspendLayout()
        Me.pnlSaigaiSonshitsuMeisai.SuspendLayout()
        Me.dgdSaigaiSonshitsuMeisai.SuspendLayout()
        CType(Me.shtSaigaiSonshitsuMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 3
        '
        'pnlSaigaiSonshitsuMeisaiFooter
        '
        Me.pnlSaigaiSonshitsuMeisaiFooter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSaigaiSonshitsuMeisaiFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine12)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine24)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine21)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine3)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine20)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine22)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtHokenKinOrSongaiBaishoKinTotal)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine15)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtSonshitsuGakuTotal)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtTokubetsuKanjoTotalGedan)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine7)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtHigaiBoshiGakuTotal)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtHigaiKaifukuHiyouGakuTotal)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine6)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.lblTokubetsuKanjo)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtShisanMesshitsuGakuTotal)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.lblTokubetsuKanjoTotal)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine27)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtTokubetsuKanjoTotalJodan)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine14)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine23)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine16)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine30)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine5)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Controls.Add(Me.JalnorexLine19)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Location = New System.Drawing.Point(5, 401)
        Me.pnlSaigaiSonshitsuMeisaiFooter.Name = "pnlSaigaiSonshitsuMeisaiFooter"
        Me.pnlSaigaiSonshitsuMeisaiFooter.Size = New System.Drawing.Size(817, 101)
        Me.pnlSaigaiSonshitsuMeisaiFooter.TabIndex = 1
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(815, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 99)
        Me.JalnorexLine12.TabIndex = 32
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine24.Location = New System.Drawing.Point(703, 1)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine24.TabIndex = 995
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(479, 1)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine21.TabIndex = 993
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(1, 50)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine3.TabIndex = 1000
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(255, 1)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine20.TabIndex = 979
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(143, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine22.TabIndex = 978
        Me.JalnorexLine22.TabStop = False
        '
        'txtHokenKinOrSongaiBaishoKinTotal
        '
        Me.txtHokenKinOrSongaiBaishoKinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenKinOrSongaiBaishoKinTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenKinOrSongaiBaishoKinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtHokenKinOrSongaiBaishoKinTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtHokenKinOrSongaiBaishoKinTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHokenKinOrSongaiBaishoKinTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenKinOrSongaiBaishoKinTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHokenKinOrSongaiBaishoKinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenKinOrSongaiBaishoKinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKinOrSongaiBaishoKinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenKinOrSongaiBaishoKinTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenKinOrSongaiBaishoKinTotal.Location = New System.Drawing.Point(705, 63)
        Me.txtHokenKinOrSongaiBaishoKinTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenKinOrSongaiBaishoKinTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenKinOrSongaiBaishoKinTotal.Name = "txtHokenKinOrSongaiBaishoKinTotal"
        Me.txtHokenKinOrSongaiBaishoKinTotal.ReadOnly = True
        Me.txtHokenKinOrSongaiBaishoKinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtHokenKinOrSongaiBaishoKinTotal.Size = New System.Drawing.Size(109, 21)
        Me.txtHokenKinOrSongaiBaishoKinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKinOrSongaiBaishoKinTotal.TabIndex = 1011
        Me.txtHokenKinOrSongaiBaishoKinTotal.TabStop = False
        Me.txtHokenKinOrSongaiBaishoKinTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHokenKinOrSongaiBaishoKinTotal.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine15.Location = New System.Drawing.Point(703, 1)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(111, 49)
        Me.JalnorexLine15.TabIndex = 1010
        Me.JalnorexLine15.TabStop = False
        '
        'txtSonshitsuGakuTotal
        '
        Me.txtSonshitsuGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonshitsuGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonshitsuGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtSonshitsuGakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtSonshitsuGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonshitsuGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonshitsuGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonshitsuGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonshitsuGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonshitsuGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonshitsuGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonshitsuGakuTotal.Location = New System.Drawing.Point(593, 63)
        Me.txtSonshitsuGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonshitsuGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonshitsuGakuTotal.Name = "txtSonshitsuGakuTotal"
        Me.txtSonshitsuGakuTotal.ReadOnly = True
        Me.txtSonshitsuGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtSonshitsuGakuTotal.Size = New System.Drawing.Size(109, 21)
        Me.txtSonshitsuGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonshitsuGakuTotal.TabIndex = 1009
        Me.txtSonshitsuGakuTotal.TabStop = False
        Me.txtSonshitsuGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonshitsuGakuTotal.Value = Nothing
        '
        'txtTokubetsuKanjoTotalGedan
        '
        Me.txtTokubetsuKanjoTotalGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuKanjoTotalGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuKanjoTotalGedan.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtTokubetsuKanjoTotalGedan.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtTokubetsuKanjoTotalGedan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuKanjoTotalGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuKanjoTotalGedan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuKanjoTotalGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokubetsuKanjoTotalGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKanjoTotalGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuKanjoTotalGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokubetsuKanjoTotalGedan.Location = New System.Drawing.Point(593, 27)
        Me.txtTokubetsuKanjoTotalGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuKanjoTotalGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuKanjoTotalGedan.Name = "txtTokubetsuKanjoTotalGedan"
        Me.txtTokubetsuKanjoTotalGedan.ReadOnly = True
        Me.txtTokubetsuKanjoTotalGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtTokubetsuKanjoTotalGedan.Size = New System.Drawing.Size(109, 21)
        Me.txtTokubetsuKanjoTotalGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKanjoTotalGedan.TabIndex = 1008
        Me.txtTokubetsuKanjoTotalGedan.TabStop = False
        Me.txtTokubetsuKanjoTotalGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokubetsuKanjoTotalGedan.Value = Nothing
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine7.Location = New System.Drawing.Point(479, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(112, 49)
        Me.JalnorexLine7.TabIndex = 1007
        Me.JalnorexLine7.TabStop = False
        '
        'txtHigaiBoshiGakuTotal
        '
        Me.txtHigaiBoshiGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHigaiBoshiGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHigaiBoshiGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtHigaiBoshiGakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtHigaiBoshiGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHigaiBoshiGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHigaiBoshiGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHigaiBoshiGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHigaiBoshiGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiBoshiGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHigaiBoshiGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHigaiBoshiGakuTotal.Location = New System.Drawing.Point(481, 63)
        Me.txtHigaiBoshiGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHigaiBoshiGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHigaiBoshiGakuTotal.Name = "txtHigaiBoshiGakuTotal"
        Me.txtHigaiBoshiGakuTotal.ReadOnly = True
        Me.txtHigaiBoshiGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtHigaiBoshiGakuTotal.Size = New System.Drawing.Size(109, 21)
        Me.txtHigaiBoshiGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiBoshiGakuTotal.TabIndex = 1006
        Me.txtHigaiBoshiGakuTotal.TabStop = False
        Me.txtHigaiBoshiGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHigaiBoshiGakuTotal.Value = Nothing
        '
        'txtHigaiKaifukuHiyouGakuTotal
        '
        Me.txtHigaiKaifukuHiyouGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHigaiKaifukuHiyouGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHigaiKaifukuHiyouGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtHigaiKaifukuHiyouGakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtHigaiKaifukuHiyouGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHigaiKaifukuHiyouGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHigaiKaifukuHiyouGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHigaiKaifukuHiyouGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHigaiKaifukuHiyouGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiKaifukuHiyouGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHigaiKaifukuHiyouGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHigaiKaifukuHiyouGakuTotal.Location = New System.Drawing.Point(369, 63)
        Me.txtHigaiKaifukuHiyouGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHigaiKaifukuHiyouGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHigaiKaifukuHiyouGakuTotal.Name = "txtHigaiKaifukuHiyouGakuTotal"
        Me.txtHigaiKaifukuHiyouGakuTotal.ReadOnly = True
        Me.txtHigaiKaifukuHiyouGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtHigaiKaifukuHiyouGakuTotal.Size = New System.Drawing.Size(109, 21)
        Me.txtHigaiKaifukuHiyouGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiKaifukuHiyouGakuTotal.TabIndex = 1005
        Me.txtHigaiKaifukuHiyouGakuTotal.TabStop = False
        Me.txtHigaiKaifukuHiyouGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHigaiKaifukuHiyouGakuTotal.Value = Nothing
        '
        'txtHigaiKaifukuGakuTokubetsuKanjoJodan
        '
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Location = New System.Drawing.Point(369, 4)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Name = "txtHigaiKaifukuGakuTokubetsuKanjoJodan"
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Size = New System.Drawing.Size(109, 21)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.TabIndex = 1
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine6.Location = New System.Drawing.Point(255, 1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(112, 49)
        Me.JalnorexLine6.TabIndex = 1003
        Me.JalnorexLine6.TabStop = False
        '
        'lblTokubetsuKanjo
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Bottom"
        Me.lblTokubetsuKanjo.Appearance = Appearance43
        Me.lblTokubetsuKanjo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKanjo.JustifyFull = True
        Me.lblTokubetsuKanjo.JustifyPaddingLeft = 1
        Me.lblTokubetsuKanjo.JustifyPaddingRight = 1
        Me.lblTokubetsuKanjo.Location = New System.Drawing.Point(5, 10)
        Me.lblTokubetsuKanjo.Name = "lblTokubetsuKanjo"
        Me.lblTokubetsuKanjo.Size = New System.Drawing.Size(137, 23)
        Me.lblTokubetsuKanjo.TabIndex = 1001
        Me.lblTokubetsuKanjo.Text = "災害損失特別勘定"
        '
        'txtShisanMesshitsuGakuTotal
        '
        Me.txtShisanMesshitsuGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanMesshitsuGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanMesshitsuGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtShisanMesshitsuGakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtShisanMesshitsuGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShisanMesshitsuGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanMesshitsuGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShisanMesshitsuGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanMesshitsuGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanMesshitsuGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanMesshitsuGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanMesshitsuGakuTotal.Location = New System.Drawing.Point(257, 63)
        Me.txtShisanMesshitsuGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShisanMesshitsuGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShisanMesshitsuGakuTotal.Name = "txtShisanMesshitsuGakuTotal"
        Me.txtShisanMesshitsuGakuTotal.ReadOnly = True
        Me.txtShisanMesshitsuGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtShisanMesshitsuGakuTotal.Size = New System.Drawing.Size(109, 21)
        Me.txtShisanMesshitsuGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanMesshitsuGakuTotal.TabIndex = 999
        Me.txtShisanMesshitsuGakuTotal.TabStop = False
        Me.txtShisanMesshitsuGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanMesshitsuGakuTotal.Value = Nothing
        '
        'lblTokubetsuKanjoTotal
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Bottom"
        Me.lblTokubetsuKanjoTotal.Appearance = Appearance44
        Me.lblTokubetsuKanjoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKanjoTotal.JustifyFull = True
        Me.lblTokubetsuKanjoTotal.JustifyPaddingLeft = 1
        Me.lblTokubetsuKanjoTotal.JustifyPaddingRight = 1
        Me.lblTokubetsuKanjoTotal.Location = New System.Drawing.Point(5, 60)
        Me.lblTokubetsuKanjoTotal.Name = "lblTokubetsuKanjoTotal"
        Me.lblTokubetsuKanjoTotal.Size = New System.Drawing.Size(135, 23)
        Me.lblTokubetsuKanjoTotal.TabIndex = 998
        Me.lblTokubetsuKanjoTotal.Text = "　合　計　"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine27.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine27.TabIndex = 990
        Me.JalnorexLine27.TabStop = False
        '
        'txtTokubetsuKanjoTotalJodan
        '
        Me.txtTokubetsuKanjoTotalJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuKanjoTotalJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuKanjoTotalJodan.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtTokubetsuKanjoTotalJodan.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtTokubetsuKanjoTotalJodan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuKanjoTotalJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuKanjoTotalJodan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuKanjoTotalJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokubetsuKanjoTotalJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKanjoTotalJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuKanjoTotalJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokubetsuKanjoTotalJodan.Location = New System.Drawing.Point(593, 4)
        Me.txtTokubetsuKanjoTotalJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuKanjoTotalJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuKanjoTotalJodan.Name = "txtTokubetsuKanjoTotalJodan"
        Me.txtTokubetsuKanjoTotalJodan.ReadOnly = True
        Me.txtTokubetsuKanjoTotalJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtTokubetsuKanjoTotalJodan.Size = New System.Drawing.Size(109, 21)
        Me.txtTokubetsuKanjoTotalJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKanjoTotalJodan.TabIndex = 1
        Me.txtTokubetsuKanjoTotalJodan.TabStop = False
        Me.txtTokubetsuKanjoTotalJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokubetsuKanjoTotalJodan.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine14.LineWidth = 2
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(2, 98)
        Me.JalnorexLine14.TabIndex = 31
        Me.JalnorexLine14.TabStop = False
        '
        'txtHigaiKaifukuGakuTokubetsuKanjoGedan
        '
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.ClearAction = GrapeCity.Win.Input.ClearAction.TextToNull
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Location = New System.Drawing.Point(369, 27)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Name = "txtHigaiKaifukuGakuTokubetsuKanjoGedan"
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.ReadOnly = True
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Devide, GrapeCity.Win.Input.KeyActions.IMEEnter, GrapeCity.Win.Input.KeyActions.IMEShiftEnter})
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Size = New System.Drawing.Size(109, 21)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.TabIndex = 1
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.TabStop = False
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine23.Location = New System.Drawing.Point(591, 1)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine23.TabIndex = 994
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(367, 1)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine16.TabIndex = 992
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine30.Location = New System.Drawing.Point(143, 1)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(112, 49)
        Me.JalnorexLine30.TabIndex = 996
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine5.Location = New System.Drawing.Point(143, 51)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(111, 46)
        Me.JalnorexLine5.TabIndex = 1002
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(1, 98)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine19.TabIndex = 989
        Me.JalnorexLine19.TabStop = False
        '
        'pnlSaigaiSonshitsuMeisaiHeader
        '
        Me.pnlSaigaiSonshitsuMeisaiHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine8)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine11)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine56)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine25)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHokenKinOrSongaiBaishoKinGaku3)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHokenKinOrSongaiBaishoKinGaku2)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHokenKinOrSongaiBaishoKinGaku1)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblSonshitsuGakuTotal)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiBoshiGaku5)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiBoshiGaku4)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiBoshiGaku3)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiBoshiGaku2)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiBoshiGaku1)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiKaifukuHiyouGaku4)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiKaifukuHiyouGaku3)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiKaifukuHiyouGaku2)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblHigaiKaifukuHiyouGaku1)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblShisanMesshitsuGaku3)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblShisanMesshitsuGaku2)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblSonshitsuGaku)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblSaigaiMaeChoboGaku2)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblSaigaiMaeChoboGaku1)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine9)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine26)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine61)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine62)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblShisanShurui)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.lblShisanMesshitsuGaku1)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Controls.Add(Me.JalnorexLine10)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Location = New System.Drawing.Point(5, 42)
        Me.pnlSaigaiSonshitsuMeisaiHeader.Name = "pnlSaigaiSonshitsuMeisaiHeader"
        Me.pnlSaigaiSonshitsuMeisaiHeader.Size = New System.Drawing.Size(817, 112)
        Me.pnlSaigaiSonshitsuMeisaiHeader.TabIndex = 89
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine8.Location = New System.Drawing.Point(479, 28)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine8.TabIndex = 993
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine2.Location = New System.Drawing.Point(703, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 111)
        Me.JalnorexLine2.TabIndex = 1043
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(367, 28)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine11.TabIndex = 996
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(255, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 111)
        Me.JalnorexLine1.TabIndex = 977
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(143, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 111)
        Me.JalnorexLine4.TabIndex = 978
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(815, 0)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 128)
        Me.JalnorexLine56.TabIndex = 32
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine25.Location = New System.Drawing.Point(1, 111)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine25.TabIndex = 1044
        Me.JalnorexLine25.TabStop = False
        '
        'lblHokenKinOrSongaiBaishoKinGaku3
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Bottom"
        Me.lblHokenKinOrSongaiBaishoKinGaku3.Appearance = Appearance38
        Me.lblHokenKinOrSongaiBaishoKinGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKinOrSongaiBaishoKinGaku3.JustifyFull = True
        Me.lblHokenKinOrSongaiBaishoKinGaku3.JustifyPaddingLeft = 5
        Me.lblHokenKinOrSongaiBaishoKinGaku3.JustifyPaddingRight = 5
        Me.lblHokenKinOrSongaiBaishoKinGaku3.Location = New System.Drawing.Point(705, 68)
        Me.lblHokenKinOrSongaiBaishoKinGaku3.Name = "lblHokenKinOrSongaiBaishoKinGaku3"
        Me.lblHokenKinOrSongaiBaishoKinGaku3.Size = New System.Drawing.Size(109, 16)
        Me.lblHokenKinOrSongaiBaishoKinGaku3.TabIndex = 1042
        Me.lblHokenKinOrSongaiBaishoKinGaku3.Text = "等の額"
        '
        'lblHokenKinOrSongaiBaishoKinGaku2
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Bottom"
        Me.lblHokenKinOrSongaiBaishoKinGaku2.Appearance = Appearance42
        Me.lblHokenKinOrSongaiBaishoKinGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKinOrSongaiBaishoKinGaku2.JustifyFull = True
        Me.lblHokenKinOrSongaiBaishoKinGaku2.JustifyPaddingLeft = 5
        Me.lblHokenKinOrSongaiBaishoKinGaku2.JustifyPaddingRight = 5
        Me.lblHokenKinOrSongaiBaishoKinGaku2.Location = New System.Drawing.Point(705, 53)
        Me.lblHokenKinOrSongaiBaishoKinGaku2.Name = "lblHokenKinOrSongaiBaishoKinGaku2"
        Me.lblHokenKinOrSongaiBaishoKinGaku2.Size = New System.Drawing.Size(109, 16)
        Me.lblHokenKinOrSongaiBaishoKinGaku2.TabIndex = 1041
        Me.lblHokenKinOrSongaiBaishoKinGaku2.Text = "損害賠償金"
        '
        'lblHokenKinOrSongaiBaishoKinGaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblHokenKinOrSongaiBaishoKinGaku1.Appearance = Appearance5
        Me.lblHokenKinOrSongaiBaishoKinGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKinOrSongaiBaishoKinGaku1.JustifyFull = True
        Me.lblHokenKinOrSongaiBaishoKinGaku1.JustifyPaddingLeft = 5
        Me.lblHokenKinOrSongaiBaishoKinGaku1.JustifyPaddingRight = 5
        Me.lblHokenKinOrSongaiBaishoKinGaku1.Location = New System.Drawing.Point(705, 37)
        Me.lblHokenKinOrSongaiBaishoKinGaku1.Name = "lblHokenKinOrSongaiBaishoKinGaku1"
        Me.lblHokenKinOrSongaiBaishoKinGaku1.Size = New System.Drawing.Size(109, 16)
        Me.lblHokenKinOrSongaiBaishoKinGaku1.TabIndex = 1040
        Me.lblHokenKinOrSongaiBaishoKinGaku1.Text = "保険金又は"
        '
        'lblSonshitsuGakuTotal
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblSonshitsuGakuTotal.Appearance = Appearance9
        Me.lblSonshitsuGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonshitsuGakuTotal.Location = New System.Drawing.Point(593, 61)
        Me.lblSonshitsuGakuTotal.Name = "lblSonshitsuGakuTotal"
        Me.lblSonshitsuGakuTotal.Size = New System.Drawing.Size(109, 16)
        Me.lblSonshitsuGakuTotal.TabIndex = 1039
        Me.lblSonshitsuGakuTotal.Text = "計"
        '
        'lblHigaiBoshiGaku5
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblHigaiBoshiGaku5.Appearance = Appearance11
        Me.lblHigaiBoshiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiBoshiGaku5.JustifyFull = True
        Me.lblHigaiBoshiGaku5.JustifyPaddingLeft = 5
        Me.lblHigaiBoshiGaku5.JustifyPaddingRight = 5
        Me.lblHigaiBoshiGaku5.Location = New System.Drawing.Point(481, 93)
        Me.lblHigaiBoshiGaku5.Name = "lblHigaiBoshiGaku5"
        Me.lblHigaiBoshiGaku5.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiBoshiGaku5.TabIndex = 1038
        Me.lblHigaiBoshiGaku5.Text = "る損失の額"
        '
        'lblHigaiBoshiGaku4
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblHigaiBoshiGaku4.Appearance = Appearance1
        Me.lblHigaiBoshiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiBoshiGaku4.JustifyFull = True
        Me.lblHigaiBoshiGaku4.JustifyPaddingLeft = 5
        Me.lblHigaiBoshiGaku4.JustifyPaddingRight = 5
        Me.lblHigaiBoshiGaku4.Location = New System.Drawing.Point(481, 77)
        Me.lblHigaiBoshiGaku4.Name = "lblHigaiBoshiGaku4"
        Me.lblHigaiBoshiGaku4.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiBoshiGaku4.TabIndex = 1037
        Me.lblHigaiBoshiGaku4.Text = "の費用に係"
        '
        'lblHigaiBoshiGaku3
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblHigaiBoshiGaku3.Appearance = Appearance17
        Me.lblHigaiBoshiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiBoshiGaku3.JustifyFull = True
        Me.lblHigaiBoshiGaku3.JustifyPaddingLeft = 5
        Me.lblHigaiBoshiGaku3.JustifyPaddingRight = 5
        Me.lblHigaiBoshiGaku3.Location = New System.Drawing.Point(481, 61)
        Me.lblHigaiBoshiGaku3.Name = "lblHigaiBoshiGaku3"
        Me.lblHigaiBoshiGaku3.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiBoshiGaku3.TabIndex = 1036
        Me.lblHigaiBoshiGaku3.Text = "防止のため"
        '
        'lblHigaiBoshiGaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblHigaiBoshiGaku2.Appearance = Appearance4
        Me.lblHigaiBoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiBoshiGaku2.JustifyFull = True
        Me.lblHigaiBoshiGaku2.JustifyPaddingLeft = 5
        Me.lblHigaiBoshiGaku2.JustifyPaddingRight = 5
        Me.lblHigaiBoshiGaku2.Location = New System.Drawing.Point(481, 45)
        Me.lblHigaiBoshiGaku2.Name = "lblHigaiBoshiGaku2"
        Me.lblHigaiBoshiGaku2.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiBoshiGaku2.TabIndex = 1035
        Me.lblHigaiBoshiGaku2.Text = "又は発生の"
        '
        'lblHigaiBoshiGaku1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblHigaiBoshiGaku1.Appearance = Appearance13
        Me.lblHigaiBoshiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiBoshiGaku1.JustifyFull = True
        Me.lblHigaiBoshiGaku1.JustifyPaddingLeft = 5
        Me.lblHigaiBoshiGaku1.JustifyPaddingRight = 5
        Me.lblHigaiBoshiGaku1.Location = New System.Drawing.Point(481, 29)
        Me.lblHigaiBoshiGaku1.Name = "lblHigaiBoshiGaku1"
        Me.lblHigaiBoshiGaku1.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiBoshiGaku1.TabIndex = 1034
        Me.lblHigaiBoshiGaku1.Text = "被害の拡大"
        '
        'lblHigaiKaifukuHiyouGaku4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblHigaiKaifukuHiyouGaku4.Appearance = Appearance3
        Me.lblHigaiKaifukuHiyouGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiKaifukuHiyouGaku4.JustifyFull = True
        Me.lblHigaiKaifukuHiyouGaku4.JustifyPaddingLeft = 5
        Me.lblHigaiKaifukuHiyouGaku4.JustifyPaddingRight = 5
        Me.lblHigaiKaifukuHiyouGaku4.Location = New System.Drawing.Point(369, 86)
        Me.lblHigaiKaifukuHiyouGaku4.Name = "lblHigaiKaifukuHiyouGaku4"
        Me.lblHigaiKaifukuHiyouGaku4.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiKaifukuHiyouGaku4.TabIndex = 1033
        Me.lblHigaiKaifukuHiyouGaku4.Text = "る損失の額"
        '
        'lblHigaiKaifukuHiyouGaku3
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblHigaiKaifukuHiyouGaku3.Appearance = Appearance2
        Me.lblHigaiKaifukuHiyouGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiKaifukuHiyouGaku3.JustifyFull = True
        Me.lblHigaiKaifukuHiyouGaku3.JustifyPaddingLeft = 5
        Me.lblHigaiKaifukuHiyouGaku3.JustifyPaddingRight = 5
        Me.lblHigaiKaifukuHiyouGaku3.Location = New System.Drawing.Point(369, 70)
        Me.lblHigaiKaifukuHiyouGaku3.Name = "lblHigaiKaifukuHiyouGaku3"
        Me.lblHigaiKaifukuHiyouGaku3.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiKaifukuHiyouGaku3.TabIndex = 1032
        Me.lblHigaiKaifukuHiyouGaku3.Text = "の費用等に係"
        '
        'lblHigaiKaifukuHiyouGaku2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblHigaiKaifukuHiyouGaku2.Appearance = Appearance6
        Me.lblHigaiKaifukuHiyouGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiKaifukuHiyouGaku2.JustifyFull = True
        Me.lblHigaiKaifukuHiyouGaku2.JustifyPaddingLeft = 5
        Me.lblHigaiKaifukuHiyouGaku2.JustifyPaddingRight = 5
        Me.lblHigaiKaifukuHiyouGaku2.Location = New System.Drawing.Point(369, 53)
        Me.lblHigaiKaifukuHiyouGaku2.Name = "lblHigaiKaifukuHiyouGaku2"
        Me.lblHigaiKaifukuHiyouGaku2.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiKaifukuHiyouGaku2.TabIndex = 1031
        Me.lblHigaiKaifukuHiyouGaku2.Text = "状回復のため"
        '
        'lblHigaiKaifukuHiyouGaku1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblHigaiKaifukuHiyouGaku1.Appearance = Appearance7
        Me.lblHigaiKaifukuHiyouGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHigaiKaifukuHiyouGaku1.JustifyFull = True
        Me.lblHigaiKaifukuHiyouGaku1.JustifyPaddingLeft = 5
        Me.lblHigaiKaifukuHiyouGaku1.JustifyPaddingRight = 5
        Me.lblHigaiKaifukuHiyouGaku1.Location = New System.Drawing.Point(369, 36)
        Me.lblHigaiKaifukuHiyouGaku1.Name = "lblHigaiKaifukuHiyouGaku1"
        Me.lblHigaiKaifukuHiyouGaku1.Size = New System.Drawing.Size(109, 16)
        Me.lblHigaiKaifukuHiyouGaku1.TabIndex = 1030
        Me.lblHigaiKaifukuHiyouGaku1.Text = "被害資産の原"
        '
        'lblShisanMesshitsuGaku3
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblShisanMesshitsuGaku3.Appearance = Appearance18
        Me.lblShisanMesshitsuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanMesshitsuGaku3.JustifyFull = True
        Me.lblShisanMesshitsuGaku3.Location = New System.Drawing.Point(257, 79)
        Me.lblShisanMesshitsuGaku3.Name = "lblShisanMesshitsuGaku3"
        Me.lblShisanMesshitsuGaku3.Size = New System.Drawing.Size(109, 16)
        Me.lblShisanMesshitsuGaku3.TabIndex = 1029
        Me.lblShisanMesshitsuGaku3.Text = " 損 　失 　の 　額 "
        '
        'lblShisanMesshitsuGaku2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblShisanMesshitsuGaku2.Appearance = Appearance19
        Me.lblShisanMesshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanMesshitsuGaku2.JustifyFull = True
        Me.lblShisanMesshitsuGaku2.JustifyPaddingLeft = 5
        Me.lblShisanMesshitsuGaku2.JustifyPaddingRight = 5
        Me.lblShisanMesshitsuGaku2.Location = New System.Drawing.Point(257, 63)
        Me.lblShisanMesshitsuGaku2.Name = "lblShisanMesshitsuGaku2"
        Me.lblShisanMesshitsuGaku2.Size = New System.Drawing.Size(109, 16)
        Me.lblShisanMesshitsuGaku2.TabIndex = 1028
        Me.lblShisanMesshitsuGaku2.Text = "により生じた"
        '
        'lblSonshitsuGaku
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblSonshitsuGaku.Appearance = Appearance8
        Me.lblSonshitsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonshitsuGaku.JustifyFull = True
        Me.lblSonshitsuGaku.JustifyPaddingLeft = 100
        Me.lblSonshitsuGaku.JustifyPaddingRight = 100
        Me.lblSonshitsuGaku.Location = New System.Drawing.Point(257, 3)
        Me.lblSonshitsuGaku.Name = "lblSonshitsuGaku"
        Me.lblSonshitsuGaku.Size = New System.Drawing.Size(445, 20)
        Me.lblSonshitsuGaku.TabIndex = 1027
        Me.lblSonshitsuGaku.Text = "災害により生じた損失の額"
        '
        'lblSaigaiMaeChoboGaku2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblSaigaiMaeChoboGaku2.Appearance = Appearance10
        Me.lblSaigaiMaeChoboGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiMaeChoboGaku2.JustifyFull = True
        Me.lblSaigaiMaeChoboGaku2.JustifyPaddingLeft = 1
        Me.lblSaigaiMaeChoboGaku2.JustifyPaddingRight = 1
        Me.lblSaigaiMaeChoboGaku2.Location = New System.Drawing.Point(145, 55)
        Me.lblSaigaiMaeChoboGaku2.Name = "lblSaigaiMaeChoboGaku2"
        Me.lblSaigaiMaeChoboGaku2.Size = New System.Drawing.Size(109, 20)
        Me.lblSaigaiMaeChoboGaku2.TabIndex = 1026
        Me.lblSaigaiMaeChoboGaku2.Text = "帳簿価額"
        '
        'lblSaigaiMaeChoboGaku1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Bottom"
        Me.lblSaigaiMaeChoboGaku1.Appearance = Appearance20
        Me.lblSaigaiMaeChoboGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiMaeChoboGaku1.JustifyFull = True
        Me.lblSaigaiMaeChoboGaku1.JustifyPaddingLeft = 1
        Me.lblSaigaiMaeChoboGaku1.JustifyPaddingRight = 1
        Me.lblSaigaiMaeChoboGaku1.Location = New System.Drawing.Point(145, 37)
        Me.lblSaigaiMaeChoboGaku1.Name = "lblSaigaiMaeChoboGaku1"
        Me.lblSaigaiMaeChoboGaku1.Size = New System.Drawing.Size(109, 20)
        Me.lblSaigaiMaeChoboGaku1.TabIndex = 1025
        Me.lblSaigaiMaeChoboGaku1.Text = "災害前の"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(255, 27)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(448, 1)
        Me.JalnorexLine9.TabIndex = 994
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 127)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine26.TabIndex = 1024
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(2, 127)
        Me.JalnorexLine61.TabIndex = 31
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine62.TabIndex = 30
        Me.JalnorexLine62.TabStop = False
        '
        'lblShisanShurui
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Bottom"
        Me.lblShisanShurui.Appearance = Appearance21
        Me.lblShisanShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanShurui.JustifyFull = True
        Me.lblShisanShurui.JustifyPaddingLeft = 1
        Me.lblShisanShurui.JustifyPaddingRight = 1
        Me.lblShisanShurui.Location = New System.Drawing.Point(5, 45)
        Me.lblShisanShurui.Name = "lblShisanShurui"
        Me.lblShisanShurui.Size = New System.Drawing.Size(135, 23)
        Me.lblShisanShurui.TabIndex = 602
        Me.lblShisanShurui.Text = "資産の種類"
        '
        'lblShisanMesshitsuGaku1
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Bottom"
        Me.lblShisanMesshitsuGaku1.Appearance = Appearance22
        Me.lblShisanMesshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanMesshitsuGaku1.JustifyFull = True
        Me.lblShisanMesshitsuGaku1.JustifyPaddingLeft = 5
        Me.lblShisanMesshitsuGaku1.JustifyPaddingRight = 5
        Me.lblShisanMesshitsuGaku1.Location = New System.Drawing.Point(257, 47)
        Me.lblShisanMesshitsuGaku1.Name = "lblShisanMesshitsuGaku1"
        Me.lblShisanMesshitsuGaku1.Size = New System.Drawing.Size(109, 16)
        Me.lblShisanMesshitsuGaku1.TabIndex = 997
        Me.lblShisanMesshitsuGaku1.Text = "資産の減失等"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(591, 28)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine10.TabIndex = 995
        Me.JalnorexLine10.TabStop = False
        '
        'pnlSaigaiSonshitsuMeisai
        '
        Me.pnlSaigaiSonshitsuMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSaigaiSonshitsuMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlSaigaiSonshitsuMeisai.Controls.Add(Me.JalnorexLine13)
        Me.pnlSaigaiSonshitsuMeisai.Controls.Add(Me.JalnorexLine17)
        Me.pnlSaigaiSonshitsuMeisai.Controls.Add(Me.JalnorexLine18)
        Me.pnlSaigaiSonshitsuMeisai.Controls.Add(Me.dgdSaigaiSonshitsuMeisai)
        Me.pnlSaigaiSonshitsuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSaigaiSonshitsuMeisai.Location = New System.Drawing.Point(5, 153)
        Me.pnlSaigaiSonshitsuMeisai.Name = "pnlSaigaiSonshitsuMeisai"
        Me.pnlSaigaiSonshitsuMeisai.Size = New System.Drawing.Size(833, 252)
        Me.pnlSaigaiSonshitsuMeisai.TabIndex = 0
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(1, 999)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(818, 1)
        Me.JalnorexLine13.TabIndex = 118
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine17.LineWidth = 2
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(2, 350)
        Me.JalnorexLine17.TabIndex = 1
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(815, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(2, 350)
        Me.JalnorexLine18.TabIndex = 2
        Me.JalnorexLine18.TabStop = False
        '
        'dgdSaigaiSonshitsuMeisai
        '
        Me.dgdSaigaiSonshitsuMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdSaigaiSonshitsuMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdSaigaiSonshitsuMeisai.Controls.Add(Me.shtSaigaiSonshitsuMeisai)
        Me.dgdSaigaiSonshitsuMeisai.KeepHighlighted = False
        Me.dgdSaigaiSonshitsuMeisai.Location = New System.Drawing.Point(1, 0)
        Me.dgdSaigaiSonshitsuMeisai.Name = "dgdSaigaiSonshitsuMeisai"
        Me.dgdSaigaiSonshitsuMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdSaigaiSonshitsuMeisai.ShowTabs = False
        Me.dgdSaigaiSonshitsuMeisai.SingleBorderColor = System.Drawing.Color.Black
        Me.dgdSaigaiSonshitsuMeisai.Size = New System.Drawing.Size(832, 250)
        Me.dgdSaigaiSonshitsuMeisai.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSaigaiSonshitsuMeisai.TabIndex = 0
        '
        'shtSaigaiSonshitsuMeisai
        '
        Me.shtSaigaiSonshitsuMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSaigaiSonshitsuMeisai.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtSaigaiSonshitsuMeisai.Data = CType(resources.GetObject("shtSaigaiSonshitsuMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSaigaiSonshitsuMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.SEARCH
        Me.shtSaigaiSonshitsuMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSaigaiSonshitsuMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSaigaiSonshitsuMeisai.Location = New System.Drawing.Point(1, 1)
        Me.shtSaigaiSonshitsuMeisai.Name = "shtSaigaiSonshitsuMeisai"
        Me.shtSaigaiSonshitsuMeisai.Size = New System.Drawing.Size(813, 248)
        Me.shtSaigaiSonshitsuMeisai.TabIndex = 0
        Me.shtSaigaiSonshitsuMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(290, 16)
        Me.lblTitle.TabIndex = 88
        Me.lblTitle.Text = "災害により生じた損失の額に関する明細書"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance12
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(6, 521)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 113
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
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.ObjectLeftBottom
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.IsAddGuide = False
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsSaigaiSonshitsu
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlSaigaiSonshitsuMeisaiFooter)
        Me.Controls.Add(Me.pnlSaigaiSonshitsuMeisai)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlSaigaiSonshitsuMeisaiHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsSaigaiSonshitsu"
        Me.ReportClassName = New String() {"HtsSaigaiSonshitsuEdit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlSaigaiSonshitsuMeisaiHeader, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlSaigaiSonshitsuMeisai, 0)
        Me.Controls.SetChildIndex(Me.pnlSaigaiSonshitsuMeisaiFooter, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlSaigaiSonshitsuMeisaiFooter.ResumeLayout(False)
        CType(Me.txtHokenKinOrSongaiBaishoKinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonshitsuGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuKanjoTotalGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHigaiBoshiGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHigaiKaifukuHiyouGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanMesshitsuGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuKanjoTotalJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHigaiKaifukuGakuTokubetsuKanjoGedan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSaigaiSonshitsuMeisaiHeader.ResumeLayout(False)
        Me.pnlSaigaiSonshitsuMeisai.ResumeLayout(False)
        Me.dgdSaigaiSonshitsuMeisai.ResumeLayout(False)
        CType(Me.shtSaigaiSonshitsuMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
