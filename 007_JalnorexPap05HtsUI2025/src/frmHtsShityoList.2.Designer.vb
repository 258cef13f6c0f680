Partial Public Class frmHtsShityoList
    Inherits frmHtsNoufuListTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsShityoList))
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlShityosonminzeiUtiwake2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShityosonMei = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtTodofukenMei = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei5_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei5_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei3_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei3_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKintoWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKintoWarigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKintoWarigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKintoWarigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKintoWarigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinzeiWarigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRaikiYoteiNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMikomiNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShinkokuNoufugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTyukanNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNenzeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblUtiwake = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHojinzeiWarigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinzeiWarigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHojinzeiWarigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlMeisaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtMeisaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblMeisaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlShityosonminzeiUtiwake1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdShityosonminzeiUtiwake = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlHeader = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblRaikiYoteiNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMikomiNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShinkokuNoufugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTyukanNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNenzeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShityoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlGokei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtGokei5_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei3_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei5_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei3_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblGokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlShityosonminzeiUtiwake2.SuspendLayout()
        CType(Me.txtShityosonMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlMeisaiNo.SuspendLayout()
        CType(Me.txtMeisaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShityosonminzeiUtiwake1.SuspendLayout()
        CType(Me.dgdShityosonminzeiUtiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.pnlGokei.SuspendLayout()
        CType(Me.txtGokei5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 2
        '
        'pnlShityosonminzeiUtiwake2
        '
        Me.pnlShityosonminzeiUtiwake2.AutoScroll = True
        Me.pnlShityosonminzeiUtiwake2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine17)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtShityosonMei)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtTodofukenMei)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblKei)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine13)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei6)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei5_2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei5_1)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine26)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei4)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei3_2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei3_1)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine25)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei1)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKei2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblKintoWarigaku)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku6)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine15)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblHojinzeiWarigaku)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine16)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku1)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku3)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku6)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine11)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblRaikiYoteiNofugaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblSashihikiNofugaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblMikomiNofugaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblShinkokuNoufugaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblTyukanNofugaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblNenzeigaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.lblUtiwake)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine9)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine8)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku1)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine7)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku3)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine6)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine5)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine4)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine3)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine2)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine1)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine10)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine12)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine14)
        Me.pnlShityosonminzeiUtiwake2.Controls.Add(Me.JalnorexLine27)
        Me.pnlShityosonminzeiUtiwake2.Location = New System.Drawing.Point(3, 383)
        Me.pnlShityosonminzeiUtiwake2.Name = "pnlShityosonminzeiUtiwake2"
        Me.pnlShityosonminzeiUtiwake2.Size = New System.Drawing.Size(830, 119)
        Me.pnlShityosonminzeiUtiwake2.TabIndex = 62
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(595, 21)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine17.TabIndex = 1984
        Me.JalnorexLine17.TabStop = False
        '
        'txtShityosonMei
        '
        Me.txtShityosonMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonMei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShityosonMei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonMei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonMei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonMei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtShityosonMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonMei.HighlightText = True
        Me.txtShityosonMei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShityosonMei.Location = New System.Drawing.Point(13, 92)
        Me.txtShityosonMei.MaxHistoryCount = 20
        Me.txtShityosonMei.MaxLength = 12
        Me.txtShityosonMei.Name = "txtShityosonMei"
        Me.txtShityosonMei.ReadOnly = True
        Me.txtShityosonMei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtShityosonMei.Size = New System.Drawing.Size(96, 21)
        Me.txtShityosonMei.TabIndex = 1983
        Me.txtShityosonMei.TabStop = False
        Me.txtShityosonMei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtTodofukenMei
        '
        Me.txtTodofukenMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenMei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTodofukenMei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTodofukenMei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenMei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTodofukenMei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtTodofukenMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTodofukenMei.HighlightText = True
        Me.txtTodofukenMei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodofukenMei.Location = New System.Drawing.Point(13, 70)
        Me.txtTodofukenMei.MaxHistoryCount = 20
        Me.txtTodofukenMei.MaxLength = 8
        Me.txtTodofukenMei.Name = "txtTodofukenMei"
        Me.txtTodofukenMei.ReadOnly = True
        Me.txtTodofukenMei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtTodofukenMei.Size = New System.Drawing.Size(69, 21)
        Me.txtTodofukenMei.TabIndex = 1982
        Me.txtTodofukenMei.TabStop = False
        Me.txtTodofukenMei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblKei
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Bottom"
        Me.lblKei.Appearance = Appearance35
        Me.lblKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.JustifyFull = True
        Me.lblKei.JustifyPaddingLeft = 105
        Me.lblKei.JustifyPaddingRight = 5
        Me.lblKei.Location = New System.Drawing.Point(3, 69)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(127, 46)
        Me.lblKei.TabIndex = 1981
        Me.lblKei.Text = "計"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(479, 21)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine13.TabIndex = 1980
        Me.JalnorexLine13.TabStop = False
        '
        'txtKei6
        '
        Me.txtKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei6.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei6.Location = New System.Drawing.Point(713, 93)
        Me.txtKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei6.Name = "txtKei6"
        Me.txtKei6.ReadOnly = True
        Me.txtKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei6.Size = New System.Drawing.Size(111, 20)
        Me.txtKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei6.TabIndex = 16
        Me.txtKei6.TabStop = False
        Me.txtKei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei6.Value = Nothing
        '
        'txtKei5_2
        '
        Me.txtKei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei5_2.Location = New System.Drawing.Point(597, 93)
        Me.txtKei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei5_2.Name = "txtKei5_2"
        Me.txtKei5_2.ReadOnly = True
        Me.txtKei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei5_2.Size = New System.Drawing.Size(111, 20)
        Me.txtKei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei5_2.TabIndex = 15
        Me.txtKei5_2.TabStop = False
        Me.txtKei5_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei5_2.Value = Nothing
        '
        'txtKei5_1
        '
        Me.txtKei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei5_1.Location = New System.Drawing.Point(597, 70)
        Me.txtKei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei5_1.Name = "txtKei5_1"
        Me.txtKei5_1.ReadOnly = True
        Me.txtKei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei5_1.Size = New System.Drawing.Size(111, 20)
        Me.txtKei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei5_1.TabIndex = 14
        Me.txtKei5_1.TabStop = False
        Me.txtKei5_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei5_1.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine26.Location = New System.Drawing.Point(595, 91)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine26.TabIndex = 1961
        Me.JalnorexLine26.TabStop = False
        '
        'txtKei4
        '
        Me.txtKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei4.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei4.Location = New System.Drawing.Point(481, 93)
        Me.txtKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei4.Name = "txtKei4"
        Me.txtKei4.ReadOnly = True
        Me.txtKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei4.Size = New System.Drawing.Size(111, 20)
        Me.txtKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei4.TabIndex = 13
        Me.txtKei4.TabStop = False
        Me.txtKei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei4.Value = Nothing
        '
        'txtKei3_2
        '
        Me.txtKei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei3_2.Location = New System.Drawing.Point(365, 93)
        Me.txtKei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei3_2.Name = "txtKei3_2"
        Me.txtKei3_2.ReadOnly = True
        Me.txtKei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei3_2.Size = New System.Drawing.Size(111, 20)
        Me.txtKei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei3_2.TabIndex = 12
        Me.txtKei3_2.TabStop = False
        Me.txtKei3_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei3_2.Value = Nothing
        '
        'txtKei3_1
        '
        Me.txtKei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei3_1.Location = New System.Drawing.Point(365, 70)
        Me.txtKei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei3_1.Name = "txtKei3_1"
        Me.txtKei3_1.ReadOnly = True
        Me.txtKei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei3_1.Size = New System.Drawing.Size(111, 20)
        Me.txtKei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei3_1.TabIndex = 11
        Me.txtKei3_1.TabStop = False
        Me.txtKei3_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei3_1.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine25.Location = New System.Drawing.Point(363, 91)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine25.TabIndex = 1957
        Me.JalnorexLine25.TabStop = False
        '
        'txtKei1
        '
        Me.txtKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei1.Location = New System.Drawing.Point(133, 93)
        Me.txtKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei1.Name = "txtKei1"
        Me.txtKei1.ReadOnly = True
        Me.txtKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei1.Size = New System.Drawing.Size(111, 20)
        Me.txtKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei1.TabIndex = 9
        Me.txtKei1.TabStop = False
        Me.txtKei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei1.Value = Nothing
        '
        'txtKei2
        '
        Me.txtKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei2.Location = New System.Drawing.Point(249, 93)
        Me.txtKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei2.Name = "txtKei2"
        Me.txtKei2.ReadOnly = True
        Me.txtKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKei2.Size = New System.Drawing.Size(111, 20)
        Me.txtKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKei2.TabIndex = 10
        Me.txtKei2.TabStop = False
        Me.txtKei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei2.Value = Nothing
        '
        'lblKintoWarigaku
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKintoWarigaku.Appearance = Appearance36
        Me.lblKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWarigaku.JustifyFull = True
        Me.lblKintoWarigaku.JustifyPaddingLeft = 5
        Me.lblKintoWarigaku.JustifyPaddingRight = 5
        Me.lblKintoWarigaku.Location = New System.Drawing.Point(34, 45)
        Me.lblKintoWarigaku.Name = "lblKintoWarigaku"
        Me.lblKintoWarigaku.Size = New System.Drawing.Size(96, 23)
        Me.lblKintoWarigaku.TabIndex = 1945
        Me.lblKintoWarigaku.Text = "均等割額"
        '
        'txtKintoWarigaku6
        '
        Me.txtKintoWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKintoWarigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKintoWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKintoWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku6.Location = New System.Drawing.Point(713, 46)
        Me.txtKintoWarigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku6.Name = "txtKintoWarigaku6"
        Me.txtKintoWarigaku6.ReadOnly = True
        Me.txtKintoWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKintoWarigaku6.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKintoWarigaku6.TabIndex = 1
        Me.txtKintoWarigaku6.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(479, 45)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine15.TabIndex = 1934
        Me.JalnorexLine15.TabStop = False
        '
        'lblHojinzeiWarigaku
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblHojinzeiWarigaku.Appearance = Appearance37
        Me.lblHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiWarigaku.JustifyFull = True
        Me.lblHojinzeiWarigaku.JustifyPaddingLeft = 5
        Me.lblHojinzeiWarigaku.JustifyPaddingRight = 5
        Me.lblHojinzeiWarigaku.Location = New System.Drawing.Point(34, 21)
        Me.lblHojinzeiWarigaku.Name = "lblHojinzeiWarigaku"
        Me.lblHojinzeiWarigaku.Size = New System.Drawing.Size(96, 23)
        Me.lblHojinzeiWarigaku.TabIndex = 1937
        Me.lblHojinzeiWarigaku.Text = "法人税割額"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(595, 45)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine16.TabIndex = 1935
        Me.JalnorexLine16.TabStop = False
        '
        'txtKintoWarigaku1
        '
        Me.txtKintoWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKintoWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKintoWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku1.Location = New System.Drawing.Point(133, 46)
        Me.txtKintoWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku1.Name = "txtKintoWarigaku1"
        Me.txtKintoWarigaku1.ReadOnly = True
        Me.txtKintoWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKintoWarigaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKintoWarigaku1.TabIndex = 5
        Me.txtKintoWarigaku1.TabStop = False
        Me.txtKintoWarigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKintoWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintoWarigaku1.Value = Nothing
        '
        'txtKintoWarigaku2
        '
        Me.txtKintoWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKintoWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKintoWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku2.Location = New System.Drawing.Point(249, 46)
        Me.txtKintoWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku2.Name = "txtKintoWarigaku2"
        Me.txtKintoWarigaku2.ReadOnly = True
        Me.txtKintoWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKintoWarigaku2.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKintoWarigaku2.TabIndex = 6
        Me.txtKintoWarigaku2.TabStop = False
        Me.txtKintoWarigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKintoWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintoWarigaku2.Value = Nothing
        '
        'txtKintoWarigaku3
        '
        Me.txtKintoWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKintoWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtKintoWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku3.Location = New System.Drawing.Point(365, 46)
        Me.txtKintoWarigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku3.Name = "txtKintoWarigaku3"
        Me.txtKintoWarigaku3.ReadOnly = True
        Me.txtKintoWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtKintoWarigaku3.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtKintoWarigaku3.TabIndex = 7
        Me.txtKintoWarigaku3.TabStop = False
        Me.txtKintoWarigaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKintoWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintoWarigaku3.Value = Nothing
        '
        'txtHojinzeiWarigaku6
        '
        Me.txtHojinzeiWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinzeiWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtHojinzeiWarigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHojinzeiWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtHojinzeiWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku6.Location = New System.Drawing.Point(713, 22)
        Me.txtHojinzeiWarigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku6.Name = "txtHojinzeiWarigaku6"
        Me.txtHojinzeiWarigaku6.ReadOnly = True
        Me.txtHojinzeiWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtHojinzeiWarigaku6.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtHojinzeiWarigaku6.TabIndex = 0
        Me.txtHojinzeiWarigaku6.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(33, 20)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine11.TabIndex = 1924
        Me.JalnorexLine11.TabStop = False
        '
        'lblRaikiYoteiNofugaku2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblRaikiYoteiNofugaku2.Appearance = Appearance38
        Me.lblRaikiYoteiNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRaikiYoteiNofugaku2.JustifyFull = True
        Me.lblRaikiYoteiNofugaku2.JustifyPaddingLeft = 5
        Me.lblRaikiYoteiNofugaku2.JustifyPaddingRight = 5
        Me.lblRaikiYoteiNofugaku2.Location = New System.Drawing.Point(711, 3)
        Me.lblRaikiYoteiNofugaku2.Name = "lblRaikiYoteiNofugaku2"
        Me.lblRaikiYoteiNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblRaikiYoteiNofugaku2.TabIndex = 1923
        Me.lblRaikiYoteiNofugaku2.Text = "来期予定納付額"
        '
        'lblSashihikiNofugaku2
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSashihikiNofugaku2.Appearance = Appearance39
        Me.lblSashihikiNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNofugaku2.JustifyFull = True
        Me.lblSashihikiNofugaku2.JustifyPaddingLeft = 10
        Me.lblSashihikiNofugaku2.JustifyPaddingRight = 10
        Me.lblSashihikiNofugaku2.Location = New System.Drawing.Point(595, 3)
        Me.lblSashihikiNofugaku2.Name = "lblSashihikiNofugaku2"
        Me.lblSashihikiNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblSashihikiNofugaku2.TabIndex = 1922
        Me.lblSashihikiNofugaku2.Text = "差引納付額"
        '
        'lblMikomiNofugaku2
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblMikomiNofugaku2.Appearance = Appearance40
        Me.lblMikomiNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugaku2.JustifyFull = True
        Me.lblMikomiNofugaku2.JustifyPaddingLeft = 10
        Me.lblMikomiNofugaku2.JustifyPaddingRight = 10
        Me.lblMikomiNofugaku2.Location = New System.Drawing.Point(479, 3)
        Me.lblMikomiNofugaku2.Name = "lblMikomiNofugaku2"
        Me.lblMikomiNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblMikomiNofugaku2.TabIndex = 1921
        Me.lblMikomiNofugaku2.Text = "見込納付額"
        '
        'lblShinkokuNoufugaku2
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblShinkokuNoufugaku2.Appearance = Appearance41
        Me.lblShinkokuNoufugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuNoufugaku2.JustifyFull = True
        Me.lblShinkokuNoufugaku2.JustifyPaddingLeft = 10
        Me.lblShinkokuNoufugaku2.JustifyPaddingRight = 10
        Me.lblShinkokuNoufugaku2.Location = New System.Drawing.Point(363, 3)
        Me.lblShinkokuNoufugaku2.Name = "lblShinkokuNoufugaku2"
        Me.lblShinkokuNoufugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblShinkokuNoufugaku2.TabIndex = 1920
        Me.lblShinkokuNoufugaku2.Text = "申告納付額"
        '
        'lblTyukanNofugaku2
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblTyukanNofugaku2.Appearance = Appearance42
        Me.lblTyukanNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukanNofugaku2.JustifyFull = True
        Me.lblTyukanNofugaku2.JustifyPaddingLeft = 10
        Me.lblTyukanNofugaku2.JustifyPaddingRight = 10
        Me.lblTyukanNofugaku2.Location = New System.Drawing.Point(247, 3)
        Me.lblTyukanNofugaku2.Name = "lblTyukanNofugaku2"
        Me.lblTyukanNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblTyukanNofugaku2.TabIndex = 1919
        Me.lblTyukanNofugaku2.Text = "中間納付額"
        '
        'lblNenzeigaku2
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblNenzeigaku2.Appearance = Appearance48
        Me.lblNenzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNenzeigaku2.JustifyFull = True
        Me.lblNenzeigaku2.JustifyPaddingLeft = 10
        Me.lblNenzeigaku2.JustifyPaddingRight = 10
        Me.lblNenzeigaku2.Location = New System.Drawing.Point(131, 3)
        Me.lblNenzeigaku2.Name = "lblNenzeigaku2"
        Me.lblNenzeigaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblNenzeigaku2.TabIndex = 1918
        Me.lblNenzeigaku2.Text = "年税額"
        '
        'lblUtiwake
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblUtiwake.Appearance = Appearance1
        Me.lblUtiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUtiwake.JustifyFull = True
        Me.lblUtiwake.JustifyPaddingLeft = 10
        Me.lblUtiwake.JustifyPaddingRight = 10
        Me.lblUtiwake.Location = New System.Drawing.Point(3, 3)
        Me.lblUtiwake.Name = "lblUtiwake"
        Me.lblUtiwake.Size = New System.Drawing.Size(127, 17)
        Me.lblUtiwake.TabIndex = 1916
        Me.lblUtiwake.Text = "内訳"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(130, 3)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine9.TabIndex = 476
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine8.Location = New System.Drawing.Point(246, 3)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine8.TabIndex = 475
        Me.JalnorexLine8.TabStop = False
        '
        'txtHojinzeiWarigaku1
        '
        Me.txtHojinzeiWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtHojinzeiWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtHojinzeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku1.Location = New System.Drawing.Point(133, 22)
        Me.txtHojinzeiWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku1.Name = "txtHojinzeiWarigaku1"
        Me.txtHojinzeiWarigaku1.ReadOnly = True
        Me.txtHojinzeiWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtHojinzeiWarigaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtHojinzeiWarigaku1.TabIndex = 1
        Me.txtHojinzeiWarigaku1.TabStop = False
        Me.txtHojinzeiWarigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinzeiWarigaku1.Value = Nothing
        '
        'txtHojinzeiWarigaku2
        '
        Me.txtHojinzeiWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtHojinzeiWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtHojinzeiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku2.Location = New System.Drawing.Point(249, 22)
        Me.txtHojinzeiWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku2.Name = "txtHojinzeiWarigaku2"
        Me.txtHojinzeiWarigaku2.ReadOnly = True
        Me.txtHojinzeiWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtHojinzeiWarigaku2.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtHojinzeiWarigaku2.TabIndex = 2
        Me.txtHojinzeiWarigaku2.TabStop = False
        Me.txtHojinzeiWarigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinzeiWarigaku2.Value = Nothing
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(362, 3)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine7.TabIndex = 472
        Me.JalnorexLine7.TabStop = False
        '
        'txtHojinzeiWarigaku3
        '
        Me.txtHojinzeiWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtHojinzeiWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtHojinzeiWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku3.Location = New System.Drawing.Point(365, 22)
        Me.txtHojinzeiWarigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku3.Name = "txtHojinzeiWarigaku3"
        Me.txtHojinzeiWarigaku3.ReadOnly = True
        Me.txtHojinzeiWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtHojinzeiWarigaku3.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtHojinzeiWarigaku3.TabIndex = 3
        Me.txtHojinzeiWarigaku3.TabStop = False
        Me.txtHojinzeiWarigaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinzeiWarigaku3.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(478, 3)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine6.TabIndex = 469
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(594, 3)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine5.TabIndex = 468
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(710, 3)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine4.TabIndex = 466
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(826, 3)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 114)
        Me.JalnorexLine3.TabIndex = 464
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 116)
        Me.JalnorexLine2.TabIndex = 463
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine1.TabIndex = 430
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(2, 20)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine10.TabIndex = 1917
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(33, 44)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(794, 1)
        Me.JalnorexLine12.TabIndex = 1926
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(33, 68)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(794, 1)
        Me.JalnorexLine14.TabIndex = 1929
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine27.LineWidth = 2
        Me.JalnorexLine27.Location = New System.Drawing.Point(2, 115)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine27.TabIndex = 1977
        Me.JalnorexLine27.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance43.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance43
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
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
        'pnlMeisaiNo
        '
        Me.pnlMeisaiNo.Controls.Add(Me.txtMeisaiNo)
        Me.pnlMeisaiNo.Controls.Add(Me.lblMeisaiNo)
        Me.pnlMeisaiNo.Location = New System.Drawing.Point(8, 348)
        Me.pnlMeisaiNo.Name = "pnlMeisaiNo"
        Me.pnlMeisaiNo.Size = New System.Drawing.Size(107, 26)
        Me.pnlMeisaiNo.TabIndex = 113
        '
        'txtMeisaiNo
        '
        Me.txtMeisaiNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMeisaiNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMeisaiNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeisaiNo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMeisaiNo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMeisaiNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtMeisaiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisaiNo.HighlightText = True
        Me.txtMeisaiNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMeisaiNo.Location = New System.Drawing.Point(61, 2)
        Me.txtMeisaiNo.MaxHistoryCount = 20
        Me.txtMeisaiNo.MaxLength = 4
        Me.txtMeisaiNo.Name = "txtMeisaiNo"
        Me.txtMeisaiNo.ReadOnly = True
        Me.txtMeisaiNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtMeisaiNo.Size = New System.Drawing.Size(42, 21)
        Me.txtMeisaiNo.TabIndex = 1980
        Me.txtMeisaiNo.TabStop = False
        Me.txtMeisaiNo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtMeisaiNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblMeisaiNo
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMeisaiNo.Appearance = Appearance2
        Me.lblMeisaiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiNo.JustifyPaddingLeft = 5
        Me.lblMeisaiNo.JustifyPaddingRight = 5
        Me.lblMeisaiNo.Location = New System.Drawing.Point(2, 4)
        Me.lblMeisaiNo.Name = "lblMeisaiNo"
        Me.lblMeisaiNo.Size = New System.Drawing.Size(86, 17)
        Me.lblMeisaiNo.TabIndex = 1981
        Me.lblMeisaiNo.Text = "明細№"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(176, 16)
        Me.lblTitle.TabIndex = 114
        Me.lblTitle.Text = "市町村民税の内訳明細書"
        '
        'pnlShityosonminzeiUtiwake1
        '
        Me.pnlShityosonminzeiUtiwake1.AutoScroll = True
        Me.pnlShityosonminzeiUtiwake1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlShityosonminzeiUtiwake1.Controls.Add(Me.JalnorexLine51)
        Me.pnlShityosonminzeiUtiwake1.Controls.Add(Me.dgdShityosonminzeiUtiwake)
        Me.pnlShityosonminzeiUtiwake1.Controls.Add(Me.JalnorexLine52)
        Me.pnlShityosonminzeiUtiwake1.Controls.Add(Me.JalnorexLine53)
        Me.pnlShityosonminzeiUtiwake1.Location = New System.Drawing.Point(4, 56)
        Me.pnlShityosonminzeiUtiwake1.Name = "pnlShityosonminzeiUtiwake1"
        Me.pnlShityosonminzeiUtiwake1.Size = New System.Drawing.Size(844, 240)
        Me.pnlShityosonminzeiUtiwake1.TabIndex = 115
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(825, 1)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 239)
        Me.JalnorexLine51.TabIndex = 464
        Me.JalnorexLine51.TabStop = False
        '
        'dgdShityosonminzeiUtiwake
        '
        Me.dgdShityosonminzeiUtiwake.AutoScroll = True
        Me.dgdShityosonminzeiUtiwake.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdShityosonminzeiUtiwake.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShityosonminzeiUtiwake.Data = CType(resources.GetObject("dgdShityosonminzeiUtiwake.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShityosonminzeiUtiwake.EditType = GrapeCity.Win.ElTabelle.EditType.User1
        Me.dgdShityosonminzeiUtiwake.ExitOnArrows = True
        Me.dgdShityosonminzeiUtiwake.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.R
        Me.dgdShityosonminzeiUtiwake.HighlightEditText = True
        Me.dgdShityosonminzeiUtiwake.KeepHighlighted = False
        Me.dgdShityosonminzeiUtiwake.Location = New System.Drawing.Point(3, 2)
        Me.dgdShityosonminzeiUtiwake.MaxMRows = 0
        Me.dgdShityosonminzeiUtiwake.Name = "dgdShityosonminzeiUtiwake"
        Me.dgdShityosonminzeiUtiwake.RowFooters.MaxMFooters = 0
        Me.dgdShityosonminzeiUtiwake.RowHeaders.MaxMHeaders = 0
        Me.dgdShityosonminzeiUtiwake.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShityosonminzeiUtiwake.Size = New System.Drawing.Size(840, 238)
        Me.dgdShityosonminzeiUtiwake.TabIndex = 1978
        Me.dgdShityosonminzeiUtiwake.TabStop = False
        Me.dgdShityosonminzeiUtiwake.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine52.LineWidth = 2
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(2, 239)
        Me.JalnorexLine52.TabIndex = 463
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine53.TabIndex = 430
        Me.JalnorexLine53.TabStop = False
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblRaikiYoteiNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblSashihikiNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblMikomiNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblShinkokuNoufugaku1)
        Me.pnlHeader.Controls.Add(Me.lblTyukanNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblNenzeigaku1)
        Me.pnlHeader.Controls.Add(Me.lblShityoson)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine38)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine39)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine40)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine41)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.lblNo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 32)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(828, 25)
        Me.pnlHeader.TabIndex = 117
        '
        'lblRaikiYoteiNofugaku1
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblRaikiYoteiNofugaku1.Appearance = Appearance53
        Me.lblRaikiYoteiNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRaikiYoteiNofugaku1.JustifyFull = True
        Me.lblRaikiYoteiNofugaku1.JustifyPaddingLeft = 5
        Me.lblRaikiYoteiNofugaku1.JustifyPaddingRight = 5
        Me.lblRaikiYoteiNofugaku1.Location = New System.Drawing.Point(709, 3)
        Me.lblRaikiYoteiNofugaku1.Name = "lblRaikiYoteiNofugaku1"
        Me.lblRaikiYoteiNofugaku1.Size = New System.Drawing.Size(116, 23)
        Me.lblRaikiYoteiNofugaku1.TabIndex = 1984
        Me.lblRaikiYoteiNofugaku1.Text = "来期予定納付額"
        '
        'lblSashihikiNofugaku1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSashihikiNofugaku1.Appearance = Appearance4
        Me.lblSashihikiNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNofugaku1.JustifyFull = True
        Me.lblSashihikiNofugaku1.JustifyPaddingLeft = 10
        Me.lblSashihikiNofugaku1.JustifyPaddingRight = 10
        Me.lblSashihikiNofugaku1.Location = New System.Drawing.Point(594, 3)
        Me.lblSashihikiNofugaku1.Name = "lblSashihikiNofugaku1"
        Me.lblSashihikiNofugaku1.Size = New System.Drawing.Size(114, 23)
        Me.lblSashihikiNofugaku1.TabIndex = 1983
        Me.lblSashihikiNofugaku1.Text = "差引納付額"
        '
        'lblMikomiNofugaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMikomiNofugaku1.Appearance = Appearance5
        Me.lblMikomiNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugaku1.JustifyFull = True
        Me.lblMikomiNofugaku1.JustifyPaddingLeft = 10
        Me.lblMikomiNofugaku1.JustifyPaddingRight = 10
        Me.lblMikomiNofugaku1.Location = New System.Drawing.Point(479, 3)
        Me.lblMikomiNofugaku1.Name = "lblMikomiNofugaku1"
        Me.lblMikomiNofugaku1.Size = New System.Drawing.Size(114, 23)
        Me.lblMikomiNofugaku1.TabIndex = 1982
        Me.lblMikomiNofugaku1.Text = "見込納付額"
        '
        'lblShinkokuNoufugaku1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShinkokuNoufugaku1.Appearance = Appearance7
        Me.lblShinkokuNoufugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuNoufugaku1.JustifyFull = True
        Me.lblShinkokuNoufugaku1.JustifyPaddingLeft = 10
        Me.lblShinkokuNoufugaku1.JustifyPaddingRight = 10
        Me.lblShinkokuNoufugaku1.Location = New System.Drawing.Point(364, 3)
        Me.lblShinkokuNoufugaku1.Name = "lblShinkokuNoufugaku1"
        Me.lblShinkokuNoufugaku1.Size = New System.Drawing.Size(114, 23)
        Me.lblShinkokuNoufugaku1.TabIndex = 1981
        Me.lblShinkokuNoufugaku1.Text = "申告納付額"
        '
        'lblTyukanNofugaku1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTyukanNofugaku1.Appearance = Appearance8
        Me.lblTyukanNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukanNofugaku1.JustifyFull = True
        Me.lblTyukanNofugaku1.JustifyPaddingLeft = 10
        Me.lblTyukanNofugaku1.JustifyPaddingRight = 10
        Me.lblTyukanNofugaku1.Location = New System.Drawing.Point(249, 3)
        Me.lblTyukanNofugaku1.Name = "lblTyukanNofugaku1"
        Me.lblTyukanNofugaku1.Size = New System.Drawing.Size(114, 23)
        Me.lblTyukanNofugaku1.TabIndex = 1920
        Me.lblTyukanNofugaku1.Text = "中間納付額"
        '
        'lblNenzeigaku1
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblNenzeigaku1.Appearance = Appearance51
        Me.lblNenzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNenzeigaku1.JustifyFull = True
        Me.lblNenzeigaku1.JustifyPaddingLeft = 10
        Me.lblNenzeigaku1.JustifyPaddingRight = 10
        Me.lblNenzeigaku1.Location = New System.Drawing.Point(134, 3)
        Me.lblNenzeigaku1.Name = "lblNenzeigaku1"
        Me.lblNenzeigaku1.Size = New System.Drawing.Size(113, 23)
        Me.lblNenzeigaku1.TabIndex = 1980
        Me.lblNenzeigaku1.Text = "年税額"
        '
        'lblShityoson
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblShityoson.Appearance = Appearance52
        Me.lblShityoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityoson.JustifyFull = True
        Me.lblShityoson.JustifyPaddingLeft = 5
        Me.lblShityoson.JustifyPaddingRight = 5
        Me.lblShityoson.Location = New System.Drawing.Point(35, 3)
        Me.lblShityoson.Name = "lblShityoson"
        Me.lblShityoson.Size = New System.Drawing.Size(98, 23)
        Me.lblShityoson.TabIndex = 1918
        Me.lblShityoson.Text = "市町村"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 25)
        Me.JalnorexLine38.TabIndex = 1978
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(825, 1)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 25)
        Me.JalnorexLine39.TabIndex = 1939
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine40.Location = New System.Drawing.Point(708, 3)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine40.TabIndex = 1937
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(593, 3)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine41.TabIndex = 1935
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(478, 3)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine42.TabIndex = 1933
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine43.Location = New System.Drawing.Point(363, 3)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine43.TabIndex = 1931
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine44.Location = New System.Drawing.Point(248, 3)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine44.TabIndex = 1929
        Me.JalnorexLine44.TabStop = False
        '
        'lblNo
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblNo.Appearance = Appearance49
        Me.lblNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo.JustifyFull = True
        Me.lblNo.JustifyPaddingLeft = 5
        Me.lblNo.JustifyPaddingRight = 5
        Me.lblNo.Location = New System.Drawing.Point(2, 3)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(31, 23)
        Me.lblNo.TabIndex = 1917
        Me.lblNo.Text = "№"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine45.Location = New System.Drawing.Point(133, 3)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine45.TabIndex = 1928
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine46.TabIndex = 1977
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine47.Location = New System.Drawing.Point(33, 3)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine47.TabIndex = 1979
        Me.JalnorexLine47.TabStop = False
        '
        'pnlGokei
        '
        Me.pnlGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlGokei.Controls.Add(Me.txtGokei5_2)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine49)
        Me.pnlGokei.Controls.Add(Me.txtGokei3_2)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine48)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine37)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine36)
        Me.pnlGokei.Controls.Add(Me.txtGokei6)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine35)
        Me.pnlGokei.Controls.Add(Me.txtGokei5_1)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine34)
        Me.pnlGokei.Controls.Add(Me.txtGokei4)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine33)
        Me.pnlGokei.Controls.Add(Me.txtGokei3_1)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine32)
        Me.pnlGokei.Controls.Add(Me.txtGokei2)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine31)
        Me.pnlGokei.Controls.Add(Me.lblGokei)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine30)
        Me.pnlGokei.Controls.Add(Me.txtGokei1)
        Me.pnlGokei.Controls.Add(Me.JalnorexLine58)
        Me.pnlGokei.Location = New System.Drawing.Point(4, 295)
        Me.pnlGokei.Name = "pnlGokei"
        Me.pnlGokei.Size = New System.Drawing.Size(829, 43)
        Me.pnlGokei.TabIndex = 118
        '
        'txtGokei5_2
        '
        Me.txtGokei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei5_2.Location = New System.Drawing.Point(596, 22)
        Me.txtGokei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei5_2.Name = "txtGokei5_2"
        Me.txtGokei5_2.ReadOnly = True
        Me.txtGokei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei5_2.Size = New System.Drawing.Size(110, 17)
        Me.txtGokei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei5_2.TabIndex = 1982
        Me.txtGokei5_2.TabStop = False
        Me.txtGokei5_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei5_2.Value = Nothing
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine49.Location = New System.Drawing.Point(593, 20)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine49.TabIndex = 1981
        Me.JalnorexLine49.TabStop = False
        '
        'txtGokei3_2
        '
        Me.txtGokei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei3_2.Location = New System.Drawing.Point(366, 22)
        Me.txtGokei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei3_2.Name = "txtGokei3_2"
        Me.txtGokei3_2.ReadOnly = True
        Me.txtGokei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei3_2.Size = New System.Drawing.Size(110, 17)
        Me.txtGokei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei3_2.TabIndex = 1980
        Me.txtGokei3_2.TabStop = False
        Me.txtGokei3_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei3_2.Value = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine48.Location = New System.Drawing.Point(363, 20)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine48.TabIndex = 1979
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(2, 40)
        Me.JalnorexLine37.TabIndex = 1978
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(825, 1)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 40)
        Me.JalnorexLine36.TabIndex = 1939
        Me.JalnorexLine36.TabStop = False
        '
        'txtGokei6
        '
        Me.txtGokei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei6.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei6.Location = New System.Drawing.Point(711, 11)
        Me.txtGokei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei6.Name = "txtGokei6"
        Me.txtGokei6.ReadOnly = True
        Me.txtGokei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei6.Size = New System.Drawing.Size(112, 21)
        Me.txtGokei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei6.TabIndex = 1938
        Me.txtGokei6.TabStop = False
        Me.txtGokei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei6.Value = Nothing
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine35.Location = New System.Drawing.Point(708, 1)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine35.TabIndex = 1937
        Me.JalnorexLine35.TabStop = False
        '
        'txtGokei5_1
        '
        Me.txtGokei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei5_1.Location = New System.Drawing.Point(596, 2)
        Me.txtGokei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei5_1.Name = "txtGokei5_1"
        Me.txtGokei5_1.ReadOnly = True
        Me.txtGokei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei5_1.Size = New System.Drawing.Size(110, 17)
        Me.txtGokei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei5_1.TabIndex = 1936
        Me.txtGokei5_1.TabStop = False
        Me.txtGokei5_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei5_1.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine34.Location = New System.Drawing.Point(593, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine34.TabIndex = 1935
        Me.JalnorexLine34.TabStop = False
        '
        'txtGokei4
        '
        Me.txtGokei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei4.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei4.Location = New System.Drawing.Point(481, 11)
        Me.txtGokei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei4.Name = "txtGokei4"
        Me.txtGokei4.ReadOnly = True
        Me.txtGokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei4.Size = New System.Drawing.Size(110, 21)
        Me.txtGokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei4.TabIndex = 1934
        Me.txtGokei4.TabStop = False
        Me.txtGokei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei4.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine33.Location = New System.Drawing.Point(478, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine33.TabIndex = 1933
        Me.JalnorexLine33.TabStop = False
        '
        'txtGokei3_1
        '
        Me.txtGokei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei3_1.Location = New System.Drawing.Point(366, 2)
        Me.txtGokei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei3_1.Name = "txtGokei3_1"
        Me.txtGokei3_1.ReadOnly = True
        Me.txtGokei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei3_1.Size = New System.Drawing.Size(110, 17)
        Me.txtGokei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei3_1.TabIndex = 1932
        Me.txtGokei3_1.TabStop = False
        Me.txtGokei3_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei3_1.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine32.Location = New System.Drawing.Point(363, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine32.TabIndex = 1931
        Me.JalnorexLine32.TabStop = False
        '
        'txtGokei2
        '
        Me.txtGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei2.Location = New System.Drawing.Point(251, 11)
        Me.txtGokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei2.Name = "txtGokei2"
        Me.txtGokei2.ReadOnly = True
        Me.txtGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei2.Size = New System.Drawing.Size(110, 21)
        Me.txtGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei2.TabIndex = 1930
        Me.txtGokei2.TabStop = False
        Me.txtGokei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei2.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine31.Location = New System.Drawing.Point(248, 1)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine31.TabIndex = 1929
        Me.JalnorexLine31.TabStop = False
        '
        'lblGokei
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = Appearance3
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.JustifyFull = True
        Me.lblGokei.JustifyPaddingLeft = 20
        Me.lblGokei.JustifyPaddingRight = 20
        Me.lblGokei.Location = New System.Drawing.Point(2, 1)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(131, 39)
        Me.lblGokei.TabIndex = 1917
        Me.lblGokei.Text = "合計"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine30.Location = New System.Drawing.Point(133, 1)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine30.TabIndex = 1928
        Me.JalnorexLine30.TabStop = False
        '
        'txtGokei1
        '
        Me.txtGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False)
        Me.txtGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei1.Location = New System.Drawing.Point(136, 11)
        Me.txtGokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei1.Name = "txtGokei1"
        Me.txtGokei1.ReadOnly = True
        Me.txtGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.ShortcutEnter, GrapeCity.Win.Input.KeyActions.ShortcutShiftEnter})
        Me.txtGokei1.Size = New System.Drawing.Size(110, 21)
        Me.txtGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True)
        Me.txtGokei1.TabIndex = 116
        Me.txtGokei1.TabStop = False
        Me.txtGokei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGokei1.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine58.LineWidth = 2
        Me.JalnorexLine58.Location = New System.Drawing.Point(1, 40)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine58.TabIndex = 1977
        Me.JalnorexLine58.TabStop = False
        '
        'frmHtsShityoList
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlShityosonminzeiUtiwake1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlMeisaiNo)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlShityosonminzeiUtiwake2)
        Me.Controls.Add(Me.pnlGokei)
        Me.Name = "frmHtsShityoList"
        Me.Controls.SetChildIndex(Me.pnlGokei, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlShityosonminzeiUtiwake2, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMeisaiNo, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlShityosonminzeiUtiwake1, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.pnlShityosonminzeiUtiwake2.ResumeLayout(False)
        CType(Me.txtShityosonMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlMeisaiNo.ResumeLayout(False)
        CType(Me.txtMeisaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShityosonminzeiUtiwake1.ResumeLayout(False)
        CType(Me.dgdShityosonminzeiUtiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlGokei.ResumeLayout(False)
        CType(Me.txtGokei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
