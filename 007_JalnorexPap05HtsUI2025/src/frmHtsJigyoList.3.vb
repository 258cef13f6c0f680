Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    '''<summary>
    ''' フォームの初期化を行います。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlJigyozeiTodofukenminzeiUtiwake2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtChihohojintokubetsuzei6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtChihohojintokubetsuzei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihohojintokubetsuzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihohojintokubetsuzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihohojintokubetsuzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChihohojintokubetsuzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChihohojintokubetsuzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTodofukenMei = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtKei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei5_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei5_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei3_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei3_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTodofukenminzei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTodofukenminzei5_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTodofukenminzei5_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTodofukenminzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTodofukenminzei3_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTodofukenminzei3_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTodofukenminzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTodofukenminzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTodofukenminzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKintoWarigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKintoWarigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKintoWarigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKintoWarigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKintoWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinzeiWarigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHojinzeiWarigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinzeiWarigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinzeiWarigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyozei6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblJigyozei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRaikiYoteiNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMikomiNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShinkokuNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTyukanNofugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNenzeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblUtiwake = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyozei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyozei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyozei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyozei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyozei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlJigyozeiTodofukenminzeiUtiwake1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdJigyozeiTodofukenminzeiUtiwake = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlMeisaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtMeisaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblMeisaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlGokei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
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
        Me.pnlHeader = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblRaikiYoteiNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMikomiNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShinkokuNoufugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTyukanNofugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNenzeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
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
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.SuspendLayout()
        CType(Me.txtChihohojintokubetsuzei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihohojintokubetsuzei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihohojintokubetsuzei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihohojintokubetsuzei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihohojintokubetsuzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihohojintokubetsuzei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodofukenminzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintoWarigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeiWarigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlJigyozeiTodofukenminzeiUtiwake1.SuspendLayout()
        CType(Me.dgdJigyozeiTodofukenminzeiUtiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMeisaiNo.SuspendLayout()
        CType(Me.txtMeisaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGokei.SuspendLayout()
        CType(Me.txtGokei5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 4
        '
        'pnlJigyozeiTodofukenminzeiUtiwake2
        '
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.AutoScroll = True
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtChihohojintokubetsuzei6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtChihohojintokubetsuzei5)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtChihohojintokubetsuzei4)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtChihohojintokubetsuzei3)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtChihohojintokubetsuzei2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine23)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine24)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtChihohojintokubetsuzei1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine12)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblChihohojintokubetsuzei)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine54)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenMei)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei5_2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei5_1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine28)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei4)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei3_2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei3_1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine29)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKei2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblKei)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei5_2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei5_1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine26)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei4)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei3_2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei3_1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine25)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtTodofukenminzei2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblTodofukenminzei)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine21)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine22)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtKintoWarigaku3)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblKintoWarigaku)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine18)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine19)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtHojinzeiWarigaku3)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblHojinzeiWarigaku)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine20)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtJigyozei6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine13)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblJigyozei)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine11)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblRaikiYoteiNofugaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblSashihikiNofugaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblMikomiNofugaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblShinkokuNofugaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblTyukanNofugaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblNenzeigaku2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.lblUtiwake)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine9)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine8)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtJigyozei1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtJigyozei2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine7)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtJigyozei3)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtJigyozei4)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine6)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine5)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.txtJigyozei5)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine4)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine3)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine2)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine1)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine10)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Controls.Add(Me.JalnorexLine27)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Location = New System.Drawing.Point(4, 278)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Name = "pnlJigyozeiTodofukenminzeiUtiwake2"
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.Size = New System.Drawing.Size(828, 216)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.TabIndex = 60
        '
        'txtChihohojintokubetsuzei6
        '
        Me.txtChihohojintokubetsuzei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihohojintokubetsuzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei6.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChihohojintokubetsuzei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChihohojintokubetsuzei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihohojintokubetsuzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei6.Location = New System.Drawing.Point(711, 46)
        Me.txtChihohojintokubetsuzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihohojintokubetsuzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihohojintokubetsuzei6.Name = "txtChihohojintokubetsuzei6"
        Me.txtChihohojintokubetsuzei6.ReadOnly = True
        Me.txtChihohojintokubetsuzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtChihohojintokubetsuzei6.Size = New System.Drawing.Size(111, 21)
        Me.txtChihohojintokubetsuzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei6.TabIndex = 1
        Me.txtChihohojintokubetsuzei6.Value = Nothing
        '
        'txtChihohojintokubetsuzei5
        '
        Me.txtChihohojintokubetsuzei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihohojintokubetsuzei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei5.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChihohojintokubetsuzei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihohojintokubetsuzei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei5.Location = New System.Drawing.Point(595, 46)
        Me.txtChihohojintokubetsuzei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihohojintokubetsuzei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihohojintokubetsuzei5.Name = "txtChihohojintokubetsuzei5"
        Me.txtChihohojintokubetsuzei5.ReadOnly = True
        Me.txtChihohojintokubetsuzei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtChihohojintokubetsuzei5.Size = New System.Drawing.Size(111, 21)
        Me.txtChihohojintokubetsuzei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei5.TabIndex = 11
        Me.txtChihohojintokubetsuzei5.TabStop = False
        Me.txtChihohojintokubetsuzei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihohojintokubetsuzei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihohojintokubetsuzei5.Value = Nothing
        '
        'txtChihohojintokubetsuzei4
        '
        Me.txtChihohojintokubetsuzei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihohojintokubetsuzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei4.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChihohojintokubetsuzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihohojintokubetsuzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei4.Location = New System.Drawing.Point(479, 46)
        Me.txtChihohojintokubetsuzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihohojintokubetsuzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihohojintokubetsuzei4.Name = "txtChihohojintokubetsuzei4"
        Me.txtChihohojintokubetsuzei4.ReadOnly = True
        Me.txtChihohojintokubetsuzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtChihohojintokubetsuzei4.Size = New System.Drawing.Size(111, 21)
        Me.txtChihohojintokubetsuzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei4.TabIndex = 10
        Me.txtChihohojintokubetsuzei4.TabStop = False
        Me.txtChihohojintokubetsuzei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihohojintokubetsuzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihohojintokubetsuzei4.Value = Nothing
        '
        'txtChihohojintokubetsuzei3
        '
        Me.txtChihohojintokubetsuzei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihohojintokubetsuzei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei3.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChihohojintokubetsuzei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihohojintokubetsuzei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei3.Location = New System.Drawing.Point(363, 46)
        Me.txtChihohojintokubetsuzei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihohojintokubetsuzei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihohojintokubetsuzei3.Name = "txtChihohojintokubetsuzei3"
        Me.txtChihohojintokubetsuzei3.ReadOnly = True
        Me.txtChihohojintokubetsuzei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtChihohojintokubetsuzei3.Size = New System.Drawing.Size(111, 21)
        Me.txtChihohojintokubetsuzei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei3.TabIndex = 9
        Me.txtChihohojintokubetsuzei3.TabStop = False
        Me.txtChihohojintokubetsuzei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihohojintokubetsuzei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihohojintokubetsuzei3.Value = Nothing
        '
        'txtChihohojintokubetsuzei2
        '
        Me.txtChihohojintokubetsuzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihohojintokubetsuzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei2.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChihohojintokubetsuzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihohojintokubetsuzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei2.Location = New System.Drawing.Point(247, 46)
        Me.txtChihohojintokubetsuzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihohojintokubetsuzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihohojintokubetsuzei2.Name = "txtChihohojintokubetsuzei2"
        Me.txtChihohojintokubetsuzei2.ReadOnly = True
        Me.txtChihohojintokubetsuzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtChihohojintokubetsuzei2.Size = New System.Drawing.Size(111, 21)
        Me.txtChihohojintokubetsuzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei2.TabIndex = 8
        Me.txtChihohojintokubetsuzei2.TabStop = False
        Me.txtChihohojintokubetsuzei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihohojintokubetsuzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihohojintokubetsuzei2.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(33, 116)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(791, 1)
        Me.JalnorexLine23.TabIndex = 1946
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(17, 164)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine24.TabIndex = 1953
        Me.JalnorexLine24.TabStop = False
        '
        'txtChihohojintokubetsuzei1
        '
        Me.txtChihohojintokubetsuzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihohojintokubetsuzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei1.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChihohojintokubetsuzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihohojintokubetsuzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihohojintokubetsuzei1.Location = New System.Drawing.Point(131, 46)
        Me.txtChihohojintokubetsuzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihohojintokubetsuzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihohojintokubetsuzei1.Name = "txtChihohojintokubetsuzei1"
        Me.txtChihohojintokubetsuzei1.ReadOnly = True
        Me.txtChihohojintokubetsuzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtChihohojintokubetsuzei1.Size = New System.Drawing.Size(111, 21)
        Me.txtChihohojintokubetsuzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihohojintokubetsuzei1.TabIndex = 7
        Me.txtChihohojintokubetsuzei1.TabStop = False
        Me.txtChihohojintokubetsuzei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihohojintokubetsuzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihohojintokubetsuzei1.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(17, 44)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine12.TabIndex = 1926
        Me.JalnorexLine12.TabStop = False
        '
        'lblChihohojintokubetsuzei
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblChihohojintokubetsuzei.Appearance = appearance7
        Me.lblChihohojintokubetsuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihohojintokubetsuzei.JustifyFull = True
        Me.lblChihohojintokubetsuzei.JustifyPaddingLeft = 5
        Me.lblChihohojintokubetsuzei.JustifyPaddingRight = 5
        Me.lblChihohojintokubetsuzei.Location = New System.Drawing.Point(18, 45)
        Me.lblChihohojintokubetsuzei.Name = "lblChihohojintokubetsuzei"
        Me.lblChihohojintokubetsuzei.Size = New System.Drawing.Size(110, 23)
        Me.lblChihohojintokubetsuzei.TabIndex = 1981
        Me.lblChihohojintokubetsuzei.Text = "地方法人特別税"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(17, 68)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine54.TabIndex = 1980
        Me.JalnorexLine54.TabStop = False
        '
        'txtTodofukenMei
        '
        Me.txtTodofukenMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenMei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTodofukenMei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTodofukenMei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenMei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTodofukenMei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTodofukenMei.HighlightText = True
        Me.txtTodofukenMei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTodofukenMei.Location = New System.Drawing.Point(36, 188)
        Me.txtTodofukenMei.MaxHistoryCount = 20
        Me.txtTodofukenMei.MaxLength = 8
        Me.txtTodofukenMei.Name = "txtTodofukenMei"
        Me.txtTodofukenMei.ReadOnly = True
        Me.txtTodofukenMei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NexTab, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtTodofukenMei.Size = New System.Drawing.Size(69, 21)
        Me.txtTodofukenMei.TabIndex = 1979
        Me.txtTodofukenMei.TabStop = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()

    End Sub

End Class
