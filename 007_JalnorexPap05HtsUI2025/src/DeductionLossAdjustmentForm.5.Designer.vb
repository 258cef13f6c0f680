Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSaiseiShotokuSashihikiTotal2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSaiseiShotokuSashihikiTotal2.Appearance = Appearance1
        Me.lblSaiseiShotokuSashihikiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShotokuSashihikiTotal2.JustifyFull = True
        Me.lblSaiseiShotokuSashihikiTotal2.Location = New System.Drawing.Point(472, 96)
        Me.lblSaiseiShotokuSashihikiTotal2.Name = "lblSaiseiShotokuSashihikiTotal2"
        Me.lblSaiseiShotokuSashihikiTotal2.Size = New System.Drawing.Size(104, 16)
        Me.lblSaiseiShotokuSashihikiTotal2.TabIndex = 38
        Me.lblSaiseiShotokuSashihikiTotal2.Text = "(別表四「39の①」)"
        '
        'lblSaiseiShotokuSashihikiTotal1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSaiseiShotokuSashihikiTotal1.Appearance = Appearance2
        Me.lblSaiseiShotokuSashihikiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShotokuSashihikiTotal1.JustifyFull = True
        Me.lblSaiseiShotokuSashihikiTotal1.Location = New System.Drawing.Point(408, 72)
        Me.lblSaiseiShotokuSashihikiTotal1.Name = "lblSaiseiShotokuSashihikiTotal1"
        Me.lblSaiseiShotokuSashihikiTotal1.Size = New System.Drawing.Size(216, 20)
        Me.lblSaiseiShotokuSashihikiTotal1.TabIndex = 37
        Me.lblSaiseiShotokuSashihikiTotal1.Text = "所得金額差引計"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine31.Location = New System.Drawing.Point(636, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 361)
        Me.JalnorexLine31.TabIndex = 1194
        Me.JalnorexLine31.TabStop = False
        '
        'txtSaiseiRiekiTotal
        '
        Me.txtSaiseiRiekiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiRiekiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiRiekiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiRiekiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaiseiRiekiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiRiekiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiRiekiTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiRiekiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiRiekiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiRiekiTotal.Location = New System.Drawing.Point(249, 320)
        Me.txtSaiseiRiekiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiRiekiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiRiekiTotal.Name = "txtSaiseiRiekiTotal"
        Me.txtSaiseiRiekiTotal.ReadOnly = True
        Me.txtSaiseiRiekiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiRiekiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiRiekiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiRiekiTotal.TabIndex = 0
        Me.txtSaiseiRiekiTotal.TabStop = False
        Me.txtSaiseiRiekiTotal.Value = Nothing
        '
        'lblSaiseiRiekiTotalNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSaiseiRiekiTotalNo.Appearance = Appearance3
        Me.lblSaiseiRiekiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiRiekiTotalNo.Location = New System.Drawing.Point(223, 301)
        Me.lblSaiseiRiekiTotalNo.Name = "lblSaiseiRiekiTotalNo"
        Me.lblSaiseiRiekiTotalNo.Size = New System.Drawing.Size(20, 59)
        Me.lblSaiseiRiekiTotalNo.TabIndex = 26
        Me.lblSaiseiRiekiTotalNo.Text = "18"
        '
        'lblSaiseiRiekiTotal2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSaiseiRiekiTotal2.Appearance = Appearance7
        Me.lblSaiseiRiekiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiRiekiTotal2.JustifyFull = True
        Me.lblSaiseiRiekiTotal2.Location = New System.Drawing.Point(64, 336)
        Me.lblSaiseiRiekiTotal2.Name = "lblSaiseiRiekiTotal2"
        Me.lblSaiseiRiekiTotal2.Size = New System.Drawing.Size(136, 16)
        Me.lblSaiseiRiekiTotal2.TabIndex = 25
        Me.lblSaiseiRiekiTotal2.Text = "(13)+(14)+(15)+(16)-(17)"
        '
        'lblSaiseiRiekiTotal1
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblSaiseiRiekiTotal1.Appearance = Appearance40
        Me.lblSaiseiRiekiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiRiekiTotal1.JustifyFull = True
        Me.lblSaiseiRiekiTotal1.Location = New System.Drawing.Point(120, 312)
        Me.lblSaiseiRiekiTotal1.Name = "lblSaiseiRiekiTotal1"
        Me.lblSaiseiRiekiTotal1.Size = New System.Drawing.Size(32, 16)
        Me.lblSaiseiRiekiTotal1.TabIndex = 24
        Me.lblSaiseiRiekiTotal1.Text = "計"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine38.Location = New System.Drawing.Point(40, 300)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(765, 1)
        Me.JalnorexLine38.TabIndex = 1253
        Me.JalnorexLine38.TabStop = False
        '
        'lblSaiseiShisanHyokaSonGaku2
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblSaiseiShisanHyokaSonGaku2.Appearance = Appearance41
        Me.lblSaiseiShisanHyokaSonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShisanHyokaSonGaku2.JustifyFull = True
        Me.lblSaiseiShisanHyokaSonGaku2.Location = New System.Drawing.Point(72, 276)
        Me.lblSaiseiShisanHyokaSonGaku2.Name = "lblSaiseiShisanHyokaSonGaku2"
        Me.lblSaiseiShisanHyokaSonGaku2.Size = New System.Drawing.Size(112, 16)
        Me.lblSaiseiShisanHyokaSonGaku2.TabIndex = 22
        Me.lblSaiseiShisanHyokaSonGaku2.Text = "(別表十四(一)「24」)"
        '
        'lblSaiseiShisanHyokaEkiGaku2
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblSaiseiShisanHyokaEkiGaku2.Appearance = Appearance24
        Me.lblSaiseiShisanHyokaEkiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShisanHyokaEkiGaku2.JustifyFull = True
        Me.lblSaiseiShisanHyokaEkiGaku2.Location = New System.Drawing.Point(72, 216)
        Me.lblSaiseiShisanHyokaEkiGaku2.Name = "lblSaiseiShisanHyokaEkiGaku2"
        Me.lblSaiseiShisanHyokaEkiGaku2.Size = New System.Drawing.Size(112, 16)
        Me.lblSaiseiShisanHyokaEkiGaku2.TabIndex = 19
        Me.lblSaiseiShisanHyokaEkiGaku2.Text = "(別表十四(一)「13」)"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine10.Location = New System.Drawing.Point(656, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 361)
        Me.JalnorexLine10.TabIndex = 1249
        Me.JalnorexLine10.TabStop = False
        '
        'lblSaiseiSashihikiKessonGaku1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSaiseiSashihikiKessonGaku1.Appearance = Appearance4
        Me.lblSaiseiSashihikiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiSashihikiKessonGaku1.JustifyFull = True
        Me.lblSaiseiSashihikiKessonGaku1.Location = New System.Drawing.Point(408, 252)
        Me.lblSaiseiSashihikiKessonGaku1.Name = "lblSaiseiSashihikiKessonGaku1"
        Me.lblSaiseiSashihikiKessonGaku1.Size = New System.Drawing.Size(216, 21)
        Me.lblSaiseiSashihikiKessonGaku1.TabIndex = 34
        Me.lblSaiseiSashihikiKessonGaku1.Text = "差引欠損金額"
        '
        'lblSaiseiTokiKojoGaku2
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblSaiseiTokiKojoGaku2.Appearance = Appearance25
        Me.lblSaiseiTokiKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiTokiKojoGaku2.JustifyFull = True
        Me.lblSaiseiTokiKojoGaku2.Location = New System.Drawing.Point(432, 156)
        Me.lblSaiseiTokiKojoGaku2.Name = "lblSaiseiTokiKojoGaku2"
        Me.lblSaiseiTokiKojoGaku2.Size = New System.Drawing.Size(180, 16)
        Me.lblSaiseiTokiKojoGaku2.TabIndex = 41
        Me.lblSaiseiTokiKojoGaku2.Text = "((18)、(19)と(20)のうち少ない金額)"
        '
        'lblSaiseiTokiKojoGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSaiseiTokiKojoGakuNo.Appearance = Appearance11
        Me.lblSaiseiTokiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiTokiKojoGakuNo.Location = New System.Drawing.Point(637, 121)
        Me.lblSaiseiTokiKojoGakuNo.Name = "lblSaiseiTokiKojoGakuNo"
        Me.lblSaiseiTokiKojoGakuNo.Size = New System.Drawing.Size(19, 59)
        Me.lblSaiseiTokiKojoGakuNo.TabIndex = 42
        Me.lblSaiseiTokiKojoGakuNo.Text = "21"
        '
        'lblSaiseiSashihikiKessonGakuNo
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblSaiseiSashihikiKessonGakuNo.Appearance = Appearance42
        Me.lblSaiseiSashihikiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiSashihikiKessonGakuNo.Location = New System.Drawing.Point(637, 241)
        Me.lblSaiseiSashihikiKessonGakuNo.Name = "lblSaiseiSashihikiKessonGakuNo"
        Me.lblSaiseiSashihikiKessonGakuNo.Size = New System.Drawing.Size(19, 59)
        Me.lblSaiseiSashihikiKessonGakuNo.TabIndex = 36
        Me.lblSaiseiSashihikiKessonGakuNo.Text = "23"
        '
        'lblSaiseiTokiKojoGaku1
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSaiseiTokiKojoGaku1.Appearance = Appearance39
        Me.lblSaiseiTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiTokiKojoGaku1.JustifyFull = True
        Me.lblSaiseiTokiKojoGaku1.Location = New System.Drawing.Point(408, 132)
        Me.lblSaiseiTokiKojoGaku1.Name = "lblSaiseiTokiKojoGaku1"
        Me.lblSaiseiTokiKojoGaku1.Size = New System.Drawing.Size(221, 15)
        Me.lblSaiseiTokiKojoGaku1.TabIndex = 40
        Me.lblSaiseiTokiKojoGaku1.Text = "当期控除額"
        '
        'txtSaiseiKurikoshiKessonGaku
        '
        Me.txtSaiseiKurikoshiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiKurikoshiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiKurikoshiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiKurikoshiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiKurikoshiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiKurikoshiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiKurikoshiKessonGaku.Location = New System.Drawing.Point(664, 20)
        Me.txtSaiseiKurikoshiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiKurikoshiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiKurikoshiKessonGaku.Name = "txtSaiseiKurikoshiKessonGaku"
        Me.txtSaiseiKurikoshiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiKurikoshiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiKurikoshiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiKurikoshiKessonGaku.TabIndex = 5
        Me.txtSaiseiKurikoshiKessonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaiseiKurikoshiKessonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaiseiKurikoshiKessonGaku.Value = Nothing
        '
        'lblSaiseiKessonGakuNo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonGakuNo.Appearance = Appearance44
        Me.lblSaiseiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonGakuNo.Location = New System.Drawing.Point(637, 181)
        Me.lblSaiseiKessonGakuNo.Name = "lblSaiseiKessonGakuNo"
        Me.lblSaiseiKessonGakuNo.Size = New System.Drawing.Size(19, 59)
        Me.lblSaiseiKessonGakuNo.TabIndex = 33
        Me.lblSaiseiKessonGakuNo.Text = "22"
        '
        'lblSaiseiShisanHyokaEkiGaku1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSaiseiShisanHyokaEkiGaku1.Appearance = Appearance10
        Me.lblSaiseiShisanHyokaEkiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShisanHyokaEkiGaku1.JustifyFull = True
        Me.lblSaiseiShisanHyokaEkiGaku1.Location = New System.Drawing.Point(48, 192)
        Me.lblSaiseiShisanHyokaEkiGaku1.Name = "lblSaiseiShisanHyokaEkiGaku1"
        Me.lblSaiseiShisanHyokaEkiGaku1.Size = New System.Drawing.Size(168, 20)
        Me.lblSaiseiShisanHyokaEkiGaku1.TabIndex = 18
        Me.lblSaiseiShisanHyokaEkiGaku1.Text = "資産の評価益の総額"
        '
        'lblSaiseiShisanHyokaSonGaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSaiseiShisanHyokaSonGaku1.Appearance = Appearance8
        Me.lblSaiseiShisanHyokaSonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShisanHyokaSonGaku1.JustifyFull = True
        Me.lblSaiseiShisanHyokaSonGaku1.Location = New System.Drawing.Point(48, 252)
        Me.lblSaiseiShisanHyokaSonGaku1.Name = "lblSaiseiShisanHyokaSonGaku1"
        Me.lblSaiseiShisanHyokaSonGaku1.Size = New System.Drawing.Size(168, 16)
        Me.lblSaiseiShisanHyokaSonGaku1.TabIndex = 21
        Me.lblSaiseiShisanHyokaSonGaku1.Text = "資産の評価損の総額"
        '
        'txtSaiseiShisanHyokaSonGaku
        '
        Me.txtSaiseiShisanHyokaSonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiShisanHyokaSonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiShisanHyokaSonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShisanHyokaSonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShisanHyokaSonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiShisanHyokaSonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShisanHyokaSonGaku.Location = New System.Drawing.Point(249, 260)
        Me.txtSaiseiShisanHyokaSonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiShisanHyokaSonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiShisanHyokaSonGaku.Name = "txtSaiseiShisanHyokaSonGaku"
        Me.txtSaiseiShisanHyokaSonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiShisanHyokaSonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiShisanHyokaSonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShisanHyokaSonGaku.TabIndex = 4
        Me.txtSaiseiShisanHyokaSonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaiseiShisanHyokaSonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaiseiShisanHyokaSonGaku.Value = Nothing
        '
        'lblSaiseiShisanHyokaSonGakuNo
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSaiseiShisanHyokaSonGakuNo.Appearance = Appearance43
        Me.lblSaiseiShisanHyokaSonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShisanHyokaSonGakuNo.Location = New System.Drawing.Point(223, 241)
        Me.lblSaiseiShisanHyokaSonGakuNo.Name = "lblSaiseiShisanHyokaSonGakuNo"
        Me.lblSaiseiShisanHyokaSonGakuNo.Size = New System.Drawing.Size(20, 59)
        Me.lblSaiseiShisanHyokaSonGakuNo.TabIndex = 23
        Me.lblSaiseiShisanHyokaSonGakuNo.Text = "17"
        '
        'txtSaiseiShisanHyokaEkiGaku
        '
        Me.txtSaiseiShisanHyokaEkiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiShisanHyokaEkiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiShisanHyokaEkiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShisanHyokaEkiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShisanHyokaEkiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiShisanHyokaEkiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShisanHyokaEkiGaku.Location = New System.Drawing.Point(249, 200)
        Me.txtSaiseiShisanHyokaEkiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiShisanHyokaEkiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiShisanHyokaEkiGaku.Name = "txtSaiseiShisanHyokaEkiGaku"
        Me.txtSaiseiShisanHyokaEkiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiShisanHyokaEkiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiShisanHyokaEkiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShisanHyokaEkiGaku.TabIndex = 3
        Me.txtSaiseiShisanHyokaEkiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaiseiShisanHyokaEkiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaiseiShisanHyokaEkiGaku.Value = Nothing
        '
        'txtSaiseiShizaiTeikyoOtherGaku
        '
        Me.txtSaiseiShizaiTeikyoOtherGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiShizaiTeikyoOtherGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShizaiTeikyoOtherGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(249, 140)
        Me.txtSaiseiShizaiTeikyoOtherGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiShizaiTeikyoOtherGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiShizaiTeikyoOtherGaku.Name = "txtSaiseiShizaiTeikyoOtherGaku"
        Me.txtSaiseiShizaiTeikyoOtherGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiShizaiTeikyoOtherGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShizaiTeikyoOtherGaku.TabIndex = 2
        Me.txtSaiseiShizaiTeikyoOtherGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaiseiShizaiTeikyoOtherGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaiseiShizaiTeikyoOtherGaku.Value = Nothing
        '
        'lblSaiseiShizaiTeikyoOtherGaku
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSaiseiShizaiTeikyoOtherGaku.Appearance = Appearance13
        Me.lblSaiseiShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShizaiTeikyoOtherGaku.JustifyFull = True
        Me.lblSaiseiShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(40, 121)
        Me.lblSaiseiShizaiTeikyoOtherGaku.Name = "lblSaiseiShizaiTeikyoOtherGaku"
        Me.lblSaiseiShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(184, 59)
        Me.lblSaiseiShizaiTeikyoOtherGaku.TabIndex = 16
        Me.lblSaiseiShizaiTeikyoOtherGaku.Text = "私財提供を受けた金銭以外の資産の価額"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine21.Location = New System.Drawing.Point(40, 180)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(765, 1)
        Me.JalnorexLine21.TabIndex = 1235
        Me.JalnorexLine21.TabStop = False
        '
        'lblSaiseiKurikoshiKessonGaku2
        '
        Me.lblSaiseiKurikoshiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKurikoshiKessonGaku2.JustifyFull = True
        Me.lblSaiseiKurikoshiKessonGaku2.Location = New System.Drawing.Point(394, 32)
        Me.lblSaiseiKurikoshiKessonGaku2.Name = "lblSaiseiKurikoshiKessonGaku2"
        Me.lblSaiseiKurikoshiKessonGaku2.Size = New System.Drawing.Size(241, 16)
        Me.lblSaiseiKurikoshiKessonGaku2.TabIndex = 29
        Me.lblSaiseiKurikoshiKessonGaku2.Text = "事業年度から繰り越された欠損金額"
        '
        'lblSaiseiKurikoshiKessonGaku1
        '
        Me.lblSaiseiKurikoshiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKurikoshiKessonGaku1.JustifyFull = True
        Me.lblSaiseiKurikoshiKessonGaku1.Location = New System.Drawing.Point(394, 13)
        Me.lblSaiseiKurikoshiKessonGaku1.Name = "lblSaiseiKurikoshiKessonGaku1"
        Me.lblSaiseiKurikoshiKessonGaku1.Size = New System.Drawing.Size(241, 16)
        Me.lblSaiseiKurikoshiKessonGaku1.TabIndex = 28
        Me.lblSaiseiKurikoshiKessonGaku1.Text = "適用年度終了の時における前期以前の"
        '
        'lblSaimuMenjoRiekiUchiwake2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSaimuMenjoRiekiUchiwake2.Appearance = Appearance6
        Me.lblSaimuMenjoRiekiUchiwake2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSaimuMenjoRiekiUchiwake2.Location = New System.Drawing.Point(9, 80)
        Me.lblSaimuMenjoRiekiUchiwake2.Name = "lblSaimuMenjoRiekiUchiwake2"
        Me.lblSaimuMenjoRiekiUchiwake2.Size = New System.Drawing.Size(31, 200)
        Me.lblSaimuMenjoRiekiUchiwake2.TabIndex = 11
        Me.lblSaimuMenjoRiekiUchiwake2.Text = "債務免除等による利益の内訳"
        '
        'txtSaiseiSashihikiKessonGaku
        '
        Me.txtSaiseiSashihikiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiSashihikiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiSashihikiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiSashihikiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaiseiSashihikiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiSashihikiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiSashihikiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiSashihikiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiSashihikiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiSashihikiKessonGaku.Location = New System.Drawing.Point(664, 260)
        Me.txtSaiseiSashihikiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiSashihikiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiSashihikiKessonGaku.Name = "txtSaiseiSashihikiKessonGaku"
        Me.txtSaiseiSashihikiKessonGaku.ReadOnly = True
        Me.txtSaiseiSashihikiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiSashihikiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiSashihikiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Left, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiSashihikiKessonGaku.TabIndex = 0
        Me.txtSaiseiSashihikiKessonGaku.TabStop = False
        Me.txtSaiseiSashihikiKessonGaku.Value = Nothing
        '
        'lblSaiseiSashihikiKessonGaku2
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblSaiseiSashihikiKessonGaku2.Appearance = Appearance26
        Me.lblSaiseiSashihikiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiSashihikiKessonGaku2.JustifyFull = True
        Me.lblSaiseiSashihikiKessonGaku2.Location = New System.Drawing.Point(482, 276)
        Me.lblSaiseiSashihikiKessonGaku2.Name = "lblSaiseiSashihikiKessonGaku2"
        Me.lblSaiseiSashihikiKessonGaku2.Size = New System.Drawing.Size(64, 16)
        Me.lblSaiseiSashihikiKessonGaku2.TabIndex = 35
        Me.lblSaiseiSashihikiKessonGaku2.Text = "(19)-(22)"
        '
        'lblSaiseiShotokuSashihikiTotalNo
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblSaiseiShotokuSashihikiTotalNo.Appearance = Appearance27
        Me.lblSaiseiShotokuSashihikiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShotokuSashihikiTotalNo.Location = New System.Drawing.Point(637, 61)
        Me.lblSaiseiShotokuSashihikiTotalNo.Name = "lblSaiseiShotokuSashihikiTotalNo"
        Me.lblSaiseiShotokuSashihikiTotalNo.Size = New System.Drawing.Size(19, 59)
        Me.lblSaiseiShotokuSashihikiTotalNo.TabIndex = 39
        Me.lblSaiseiShotokuSashihikiTotalNo.Text = "20"
        '
        'lblSaiseiKessonGaku2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonGaku2.Appearance = Appearance16
        Me.lblSaiseiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonGaku2.JustifyFull = True
        Me.lblSaiseiKessonGaku2.Location = New System.Drawing.Point(488, 216)
        Me.lblSaiseiKessonGaku2.Name = "lblSaiseiKessonGaku2"
        Me.lblSaiseiKessonGaku2.Size = New System.Drawing.Size(56, 16)
        Me.lblSaiseiKessonGaku2.TabIndex = 32
        Me.lblSaiseiKessonGaku2.Text = "(25の計)"
        '
        'lblSaiseiKessonGaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonGaku1.Appearance = Appearance5
        Me.lblSaiseiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonGaku1.JustifyFull = True
        Me.lblSaiseiKessonGaku1.Location = New System.Drawing.Point(408, 192)
        Me.lblSaiseiKessonGaku1.Name = "lblSaiseiKessonGaku1"
        Me.lblSaiseiKessonGaku1.Size = New System.Drawing.Size(216, 21)
        Me.lblSaiseiKessonGaku1.TabIndex = 31
        Me.lblSaiseiKessonGaku1.Text = "欠損金額"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine24.Location = New System.Drawing.Point(392, 120)
    End Sub

End Class
