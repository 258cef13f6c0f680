Partial Class frmHtsKampuSeikyu_2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsKampuSeikyu_2))

        '外部公開オブジェクトの配置位置・大きさ、アンカー設定、パラメータ設定----------------

        '納税地２行目( テキスト ) ------------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(472, 47)
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtNozeichiAddress2.TabIndex = 4
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

        '----------------------------------------------------------------------------------

        '納税地１行目( テキスト ) ------------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtNozeichiAddress1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(472, 28)
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtNozeichiAddress1.TabIndex = 3
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

        '----------------------------------------------------------------------------------

        '納税地郵便番号( 郵便番号 ) ----------------------------------------------------------
        'コントロールタイプ：JalnorexMaskedEdit

        Me.txtNozeichiZip.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNozeichiZip.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtNozeichiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiZip.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtNozeichiZip.Location = New System.Drawing.Point(494, 5)
        Me.txtNozeichiZip.Name = "txtNozeichiZip"
        Me.txtNozeichiZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNozeichiZip.ReadOnly = True
        Me.txtNozeichiZip.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtNozeichiZip.Size = New System.Drawing.Size(72, 20)
        Me.txtNozeichiZip.TabIndex = 2
        Me.txtNozeichiZip.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNozeichiZip.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeichiZip.Value = ""

        '----------------------------------------------------------------------------------

        '納税地郵便番号( ラベル ) ------------------------------------------------------------
        'コントロールタイプ：JalnorexLabel

        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblNozeichiZip.Appearance = Appearance29
        Me.lblNozeichiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiZip.Location = New System.Drawing.Point(472, 7)
        Me.lblNozeichiZip.Name = "lblNozeichiZip"
        Me.lblNozeichiZip.Size = New System.Drawing.Size(16, 16)
        Me.lblNozeichiZip.TabIndex = 0
        Me.lblNozeichiZip.Text = "〒"

        '----------------------------------------------------------------------------------

        '法人名( テキスト ) -----------------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtHojinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtHojinName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinName.Location = New System.Drawing.Point(472, 121)
        Me.txtHojinName.MaxLength = 40
        Me.txtHojinName.Name = "txtHojinName"
        Me.txtHojinName.ReadOnly = True
        Me.txtHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtHojinName.Size = New System.Drawing.Size(328, 20)
        Me.txtHojinName.TabIndex = 7
        Me.txtHojinName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

        '----------------------------------------------------------------------------------

        '法人名ふりがな( テキスト ) ----------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtHojinFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtHojinFurigana.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinFurigana.Location = New System.Drawing.Point(472, 98)
        Me.txtHojinFurigana.MaxLength = 40
        Me.txtHojinFurigana.Name = "txtHojinFurigana"
        Me.txtHojinFurigana.ReadOnly = True
        Me.txtHojinFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtHojinFurigana.Size = New System.Drawing.Size(328, 20)
        Me.txtHojinFurigana.TabIndex = 6
        Me.txtHojinFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

        '----------------------------------------------------------------------------------

        '税務署名( テキスト ) ---------------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtZeimushoName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeimushoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtZeimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimushoName.Location = New System.Drawing.Point(40, 265)
        Me.txtZeimushoName.MaxLength = 20
        Me.txtZeimushoName.Name = "txtZeimushoName"
        Me.txtZeimushoName.ReadOnly = True
        Me.txtZeimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtZeimushoName.Size = New System.Drawing.Size(168, 20)
        Me.txtZeimushoName.TabIndex = 0
        Me.txtZeimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top

        '----------------------------------------------------------------------------------

        '「殿」( ラベル ) --------------------------------------------------------------------
        'コントロールタイプ：JalnorexLabel

        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblZeimushocho.Appearance = Appearance30
        Me.lblZeimushocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushocho.Location = New System.Drawing.Point(224, 264)
        Me.lblZeimushocho.Name = "lblZeimushocho"
        Me.lblZeimushocho.Size = New System.Drawing.Size(88, 23)
        Me.lblZeimushocho.TabIndex = 0
        Me.lblZeimushocho.Text = "税務署長殿"

        '----------------------------------------------------------------------------------

        '納税地( ラベル ) -------------------------------------------------------------------
        'コントロールタイプ：JalnorexLabel

        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNozeichi.Appearance = Appearance31
        Me.lblNozeichi.JustifyFull = True
        Me.lblNozeichi.Location = New System.Drawing.Point(341, 5)
        Me.lblNozeichi.Name = "lblNozeichi"
        Me.lblNozeichi.Size = New System.Drawing.Size(120, 88)
        Me.lblNozeichi.TabIndex = 0
        Me.lblNozeichi.Text = "納税地"

        '----------------------------------------------------------------------------------

        '法人名( ラベル ) -------------------------------------------------------------------
        'コントロールタイプ：JalnorexLabel

        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblHojinName.Appearance = Appearance32
        Me.lblHojinName.JustifyFull = True
        Me.lblHojinName.Location = New System.Drawing.Point(341, 123)
        Me.lblHojinName.Name = "lblHojinName"
        Me.lblHojinName.Size = New System.Drawing.Size(119, 16)
        Me.lblHojinName.TabIndex = 0
        Me.lblHojinName.Text = "法人名等"

        '----------------------------------------------------------------------------------

        '法人名ふりがな( ラベル ) ------------------------------------------------------------
        'コントロールタイプ：JalnorexLabel

        Me.lblHojinFurigana.JustifyFull = True
        Me.lblHojinFurigana.Location = New System.Drawing.Point(339, 100)
        Me.lblHojinFurigana.Name = "lblHojinFurigana"
        Me.lblHojinFurigana.Size = New System.Drawing.Size(123, 16)
        Me.lblHojinFurigana.TabIndex = 0
        Me.lblHojinFurigana.Text = " （フリガナ） "

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(336, 232)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(336, 93)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(337, 144)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(473, 1)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(464, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 336)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(336, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 336)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(2, 336)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(806, 2)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False

        '----------------------------------------------------------------------------------

        '繰戻欠損金額( 数値 ) ---------------------------------------------------------------
        'コントロールタイプ：JalnorexNumericEditor

        Me.txtKurimodoshiKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurimodoshiKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKurimodoshiKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtKurimodoshiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku.Location = New System.Drawing.Point(441, 506)
        Me.txtKurimodoshiKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurimodoshiKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurimodoshiKessonKingaku.Name = "txtKurimodoshiKessonKingaku"
        Me.txtKurimodoshiKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtKurimodoshiKessonKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKurimodoshiKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtKurimodoshiKessonKingaku.TabIndex = 16
        Me.txtKurimodoshiKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurimodoshiKessonKingaku.Value = Nothing

        '----------------------------------------------------------------------------------

        '税理士用ボックス( パネル ) ---------------------------------------------------------
        'コントロールタイプ：JalnorexPanel

        Me.pnlZeirishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlZeirishi.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishi.Controls.Add(Me.JalnorexLine49)
        Me.pnlZeirishi.Controls.Add(Me.JalnorexLine47)
        Me.pnlZeirishi.Controls.Add(Me.lblZeirishiName)
        Me.pnlZeirishi.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishi.Location = New System.Drawing.Point(0, 1200)
        Me.pnlZeirishi.Name = "pnlZeirishi"
        Me.pnlZeirishi.Size = New System.Drawing.Size(808, 56)
        Me.pnlZeirishi.TabIndex = 0

        '----------------------------------------------------------------------------------

        '事務所名( テキスト ) ---------------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtJimushoName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(256, 9)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtJimushoName.Size = New System.Drawing.Size(328, 20)
        Me.txtJimushoName.TabIndex = 38
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(168, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False

        '----------------------------------------------------------------------------------

        '(罫線素材1) ------------------------------------------------------------------------
        'コントロールタイプ：JalnorexLine

        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine47.TabIndex = 0
        Me.JalnorexLine47.TabStop = False

        '----------------------------------------------------------------------------------

        '税理士署名( ラベル ) ---------------------------------------------------------------
        'コントロールタイプ：JalnorexLabel

        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblZeirishiName.Appearance = Appearance33
        Me.lblZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName.JustifyFull = True
        Me.lblZeirishiName.Location = New System.Drawing.Point(8, 21)
        Me.lblZeirishiName.Name = "lblZeirishiName"
        Me.lblZeirishiName.Size = New System.Drawing.Size(152, 14)
        Me.lblZeirishiName.TabIndex = 0
        Me.lblZeirishiName.Text = "税理士署名"

        '----------------------------------------------------------------------------------

        '税理士氏名( テキスト ) -------------------------------------------------------------
        'コントロールタイプ：JalnorexTextEditor

        Me.txtZeirishiName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(256, 30)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtZeirishiName.Size = New System.Drawing.Size(328, 20)
        Me.txtZeirishiName.TabIndex = 39
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top

        '----------------------------------------------------------------------------------

        '処理モード説明( グループボックス ) -------------------------------------------------
        'コントロールタイプ：JalnorexGroupBox

        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance34.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance34
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0

        '----------------------------------------------------------------------------------

        '( 透過ラベル ) -------------------------------------------------------------------
        'コントロールタイプ：TransparentLabel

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

        '----------------------------------------------------------------------------------

        '住所反映ボタン( ボタン ) ------------------------------------------------------------
        'コントロールタイプ：JalnorexButton

        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.ImageBackground = CType(resources.GetObject("Appearance4.ImageBackground"), System.Drawing.Image)
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance4.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnDaihyoshaAddressFromZip.Appearance = Appearance4
        Me.btnDaihyoshaAddressFromZip.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDaihyoshaAddressFromZip.Enabled = False
        Me.btnDaihyoshaAddressFromZip.Location = New System.Drawing.Point(568, 236)
        Me.btnDaihyoshaAddressFromZip.Name = "btnDaihyoshaAddressFromZip"
        Me.btnDaihyoshaAddressFromZip.Size = New System.Drawing.Size(32, 24)
        Me.btnDaihyoshaAddressFromZip.TabIndex = 0
        Me.btnDaihyoshaAddressFromZip.TabStop = False
        Me.btnDaihyoshaAddressFromZip.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]

        '----------------------------------------------------------------------------------
        '以下Forms設定---------------------------------------------------------------------
        '----------------------------------------------------------------------------------
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        '----------------------------------------------------------------------------------
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Name = "frmHtsKampuSeikyu_2"
        Me.ReportClassName = New String() {"HtsKampuSeikyuEdit"}
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.chkEtaxKampukinTuchiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHead.ResumeLayout(False)
        CType(Me.txtSeiriNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsKampuSeikyu.ResumeLayout(False)
        CType(Me.cboKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChushakuOld.ResumeLayout(False)
        Me.pnlZeihoOld.ResumeLayout(False)
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYubinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYuchoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYuchoSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiKampuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeaseTorimodoshiZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochiJotoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriKojoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiKurimodoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurimodoshiKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishi.ResumeLayout(False)
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
