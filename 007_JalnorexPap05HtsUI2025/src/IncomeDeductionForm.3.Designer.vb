Partial Public Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    ''' </summary>
    '''<remarks>
    ''' 警告！
    ''' このメソッドの内容をコード エディターで修正しないでください。
    '''
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtShotokuChoseiEkikinSannyugaku
        '
        Me.txtShotokuChoseiEkikinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuChoseiEkikinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuChoseiEkikinSannyugaku.Name = "txtShotokuChoseiEkikinSannyugaku"
        Me.txtShotokuChoseiEkikinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuChoseiEkikinSannyugaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuChoseiEkikinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuChoseiEkikinSannyugaku.TabIndex = 10
        Me.txtShotokuChoseiEkikinSannyugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuChoseiEkikinSannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuChoseiEkikinSannyugaku.Value = Nothing
        '
        'txtShotokuTokubetsuKojoGaku
        '
        Me.txtShotokuTokubetsuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuTokubetsuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShotokuTokubetsuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuTokubetsuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTokubetsuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuTokubetsuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuTokubetsuKojoGaku.Location = New System.Drawing.Point(676, 303)
        Me.txtShotokuTokubetsuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuTokubetsuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuTokubetsuKojoGaku.Name = "txtShotokuTokubetsuKojoGaku"
        Me.txtShotokuTokubetsuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuTokubetsuKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuTokubetsuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTokubetsuKojoGaku.TabIndex = 9
        Me.txtShotokuTokubetsuKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuTokubetsuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuTokubetsuKojoGaku.Value = Nothing
        '
        'lblShotokuChoseiEkikinSannyugakuNo
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShotokuChoseiEkikinSannyugakuNo.Appearance = Appearance20
        Me.lblShotokuChoseiEkikinSannyugakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuChoseiEkikinSannyugakuNo.JustifyFull = True
        Me.lblShotokuChoseiEkikinSannyugakuNo.Location = New System.Drawing.Point(650, 354)
        Me.lblShotokuChoseiEkikinSannyugakuNo.Name = "lblShotokuChoseiEkikinSannyugakuNo"
        Me.lblShotokuChoseiEkikinSannyugakuNo.Size = New System.Drawing.Size(18, 20)
        Me.lblShotokuChoseiEkikinSannyugakuNo.TabIndex = 757
        Me.lblShotokuChoseiEkikinSannyugakuNo.Text = "25"
        '
        'lblShotokuTokubetsuKojoGakuNo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShotokuTokubetsuKojoGakuNo.Appearance = Appearance9
        Me.lblShotokuTokubetsuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTokubetsuKojoGakuNo.JustifyFull = True
        Me.lblShotokuTokubetsuKojoGakuNo.Location = New System.Drawing.Point(650, 303)
        Me.lblShotokuTokubetsuKojoGakuNo.Name = "lblShotokuTokubetsuKojoGakuNo"
        Me.lblShotokuTokubetsuKojoGakuNo.Size = New System.Drawing.Size(18, 20)
        Me.lblShotokuTokubetsuKojoGakuNo.TabIndex = 756
        Me.lblShotokuTokubetsuKojoGakuNo.Text = "24"
        '
        'lblTsusanShotokuKojoGakuNo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblTsusanShotokuKojoGakuNo.Appearance = Appearance35
        Me.lblTsusanShotokuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanShotokuKojoGakuNo.JustifyFull = True
        Me.lblTsusanShotokuKojoGakuNo.Location = New System.Drawing.Point(650, 15)
        Me.lblTsusanShotokuKojoGakuNo.Name = "lblTsusanShotokuKojoGakuNo"
        Me.lblTsusanShotokuKojoGakuNo.Size = New System.Drawing.Size(18, 20)
        Me.lblTsusanShotokuKojoGakuNo.TabIndex = 755
        Me.lblTsusanShotokuKojoGakuNo.Text = "18"
        '
        'lblTsusanShotokuKasanGakuNo
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTsusanShotokuKasanGakuNo.Appearance = Appearance38
        Me.lblTsusanShotokuKasanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanShotokuKasanGakuNo.JustifyFull = True
        Me.lblTsusanShotokuKasanGakuNo.Location = New System.Drawing.Point(225, 800)
        Me.lblTsusanShotokuKasanGakuNo.Name = "lblTsusanShotokuKasanGakuNo"
        Me.lblTsusanShotokuKasanGakuNo.Size = New System.Drawing.Size(18, 21)
        Me.lblTsusanShotokuKasanGakuNo.TabIndex = 754
        Me.lblTsusanShotokuKasanGakuNo.Text = "17"
        '
        'lblTsusanShotokuKojoGaku
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTsusanShotokuKojoGaku.Appearance = Appearance39
        Me.lblTsusanShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanShotokuKojoGaku.JustifyFull = True
        Me.lblTsusanShotokuKojoGaku.JustifyPaddingLeft = 5
        Me.lblTsusanShotokuKojoGaku.JustifyPaddingRight = 5
        Me.lblTsusanShotokuKojoGaku.Location = New System.Drawing.Point(416, 15)
        Me.lblTsusanShotokuKojoGaku.Name = "lblTsusanShotokuKojoGaku"
        Me.lblTsusanShotokuKojoGaku.Size = New System.Drawing.Size(233, 21)
        Me.lblTsusanShotokuKojoGaku.TabIndex = 753
        Me.lblTsusanShotokuKojoGaku.Text = "通算法人の所得基準額控除額"
        '
        'lblShotokuChoseiEkikinSannyugaku2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShotokuChoseiEkikinSannyugaku2.Appearance = Appearance2
        Me.lblShotokuChoseiEkikinSannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuChoseiEkikinSannyugaku2.JustifyFull = True
        Me.lblShotokuChoseiEkikinSannyugaku2.Location = New System.Drawing.Point(416, 365)
        Me.lblShotokuChoseiEkikinSannyugaku2.Name = "lblShotokuChoseiEkikinSannyugaku2"
        Me.lblShotokuChoseiEkikinSannyugaku2.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuChoseiEkikinSannyugaku2.TabIndex = 751
        Me.lblShotokuChoseiEkikinSannyugaku2.Text = "ける指定法人の要加算調整額の益金算入額"
        '
        'lblShotokuChoseiEkikinSannyugaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShotokuChoseiEkikinSannyugaku1.Appearance = Appearance5
        Me.lblShotokuChoseiEkikinSannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuChoseiEkikinSannyugaku1.JustifyFull = True
        Me.lblShotokuChoseiEkikinSannyugaku1.Location = New System.Drawing.Point(416, 346)
        Me.lblShotokuChoseiEkikinSannyugaku1.Name = "lblShotokuChoseiEkikinSannyugaku1"
        Me.lblShotokuChoseiEkikinSannyugaku1.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuChoseiEkikinSannyugaku1.TabIndex = 750
        Me.lblShotokuChoseiEkikinSannyugaku1.Text = "沖縄の認定法人又は国家戦略特別区域にお"
        '
        'lblShotokuTokubetsuKojoGaku2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShotokuTokubetsuKojoGaku2.Appearance = Appearance6
        Me.lblShotokuTokubetsuKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTokubetsuKojoGaku2.JustifyFull = True
        Me.lblShotokuTokubetsuKojoGaku2.Location = New System.Drawing.Point(416, 315)
        Me.lblShotokuTokubetsuKojoGaku2.Name = "lblShotokuTokubetsuKojoGaku2"
        Me.lblShotokuTokubetsuKojoGaku2.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuTokubetsuKojoGaku2.TabIndex = 749
        Me.lblShotokuTokubetsuKojoGaku2.Text = "ける指定法人の所得の特別控除額"
        '
        'lblShotokuTokubetsuKojoGaku1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShotokuTokubetsuKojoGaku1.Appearance = Appearance7
        Me.lblShotokuTokubetsuKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTokubetsuKojoGaku1.JustifyFull = True
        Me.lblShotokuTokubetsuKojoGaku1.Location = New System.Drawing.Point(416, 296)
        Me.lblShotokuTokubetsuKojoGaku1.Name = "lblShotokuTokubetsuKojoGaku1"
        Me.lblShotokuTokubetsuKojoGaku1.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuTokubetsuKojoGaku1.TabIndex = 748
        Me.lblShotokuTokubetsuKojoGaku1.Text = "沖縄の認定法人又は国家戦略特別区域にお"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(24, 786)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine22.TabIndex = 747
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(668, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 832)
        Me.JalnorexLine32.TabIndex = 73
        Me.JalnorexLine32.TabStop = False
        '
        'lblOtherHojinChoboGenzangaku2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblOtherHojinChoboGenzangaku2.Appearance = Appearance17
        Me.lblOtherHojinChoboGenzangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblOtherHojinChoboGenzangaku2.JustifyFull = True
        Me.lblOtherHojinChoboGenzangaku2.JustifyPaddingLeft = 5
        Me.lblOtherHojinChoboGenzangaku2.JustifyPaddingRight = 5
        Me.lblOtherHojinChoboGenzangaku2.Location = New System.Drawing.Point(416, 65)
        Me.lblOtherHojinChoboGenzangaku2.Name = "lblOtherHojinChoboGenzangaku2"
        Me.lblOtherHojinChoboGenzangaku2.Size = New System.Drawing.Size(233, 14)
        Me.lblOtherHojinChoboGenzangaku2.TabIndex = 746
        Me.lblOtherHojinChoboGenzangaku2.Text = "における帳簿価額から減算される金額"
        '
        'lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.Appearance = Appearance18
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.Location = New System.Drawing.Point(650, 520)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.Name = "lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.TabIndex = 745
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku5.Text = "28"
        '
        'lblShotokSpecialKanjokuriireSonkinSannyugaku5
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.Appearance = Appearance19
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.Location = New System.Drawing.Point(650, 459)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.Name = "lblShotokSpecialKanjokuriireSonkinSannyugaku5"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.TabIndex = 744
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku5.Text = "27"
        '
        'txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku
        '
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Location = New System.Drawing.Point(676, 520)
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Name = "txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku"
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.TabIndex = 13
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Value = Nothing
        '
        'txtShotokSpecialKanjokuriireSonkinSannyugaku
        '
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Location = New System.Drawing.Point(676, 460)
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Name = "txtShotokSpecialKanjokuriireSonkinSannyugaku"
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.TabIndex = 12
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokSpecialKanjokuriireSonkinSannyugaku.Value = Nothing
        '
        'txtOtherHojinChoboGenzangaku
        '
        Me.txtOtherHojinChoboGenzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherHojinChoboGenzangaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherHojinChoboGenzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOtherHojinChoboGenzangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherHojinChoboGenzangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherHojinChoboGenzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOtherHojinChoboGenzangaku.Location = New System.Drawing.Point(676, 62)
        Me.txtOtherHojinChoboGenzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherHojinChoboGenzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherHojinChoboGenzangaku.Name = "txtOtherHojinChoboGenzangaku"
        Me.txtOtherHojinChoboGenzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherHojinChoboGenzangaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherHojinChoboGenzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherHojinChoboGenzangaku.TabIndex = 5
        Me.txtOtherHojinChoboGenzangaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtOtherHojinChoboGenzangaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherHojinChoboGenzangaku.Value = Nothing
        '
        'lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.Appearance = Appearance21
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.JustifyPaddingLeft = 5
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.JustifyPaddingRight = 5
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.Location = New System.Drawing.Point(416, 545)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.Name = "lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.Size = New System.Drawing.Size(233, 15)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.TabIndex = 740
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku4.Text = "(別表十(七)｢18｣＋｢20｣)"
        '
        'lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.Appearance = Appearance22
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.JustifyFull = True
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.Location = New System.Drawing.Point(416, 517)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.Name = "lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.Size = New System.Drawing.Size(233, 15)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.TabIndex = 739
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku2.Text = "株式の取得をした場合の特別勘定取崩額の"
        '
        'lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1
        '
        Appearance23.TextVAlignAsString = "Bottom"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.Appearance = Appearance23
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.JustifyFull = True
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.Location = New System.Drawing.Point(416, 503)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.Name = "lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1"
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.Size = New System.Drawing.Size(233, 15)
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.TabIndex = 738
        Me.lblShotokSpecialKanjoTorikuzushiEkikinSannyugaku1.Text = "特定事業活動として特別新事業開拓事業者の"
        '
        'lblShotokSpecialKanjokuriireSonkinSannyugaku4
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.Appearance = Appearance24
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.JustifyPaddingLeft = 5
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.JustifyPaddingRight = 5
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.Location = New System.Drawing.Point(416, 483)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.Name = "lblShotokSpecialKanjokuriireSonkinSannyugaku4"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.Size = New System.Drawing.Size(233, 15)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.TabIndex = 737
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku4.Text = "(別表十(七)｢12｣)"
        '
        'lblShotokSpecialKanjokuriireSonkinSannyugaku2
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.Appearance = Appearance25
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.JustifyFull = True
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.Location = New System.Drawing.Point(416, 457)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.Name = "lblShotokSpecialKanjokuriireSonkinSannyugaku2"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.Size = New System.Drawing.Size(233, 15)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.TabIndex = 736
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku2.Text = "株式の取得をした場合の特別勘定繰入額の"
        '
        'lblShotokSpecialKanjokuriireSonkinSannyugaku1
        '
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.Appearance = Appearance27
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.JustifyFull = True
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.Location = New System.Drawing.Point(416, 443)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.Name = "lblShotokSpecialKanjokuriireSonkinSannyugaku1"
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.Size = New System.Drawing.Size(233, 15)
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.TabIndex = 735
        Me.lblShotokSpecialKanjokuriireSonkinSannyugaku1.Text = "特定事業活動として特別新事業開拓事業者の"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(416, 500)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine13.TabIndex = 734
        Me.JalnorexLine13.TabStop = False
        '
        'lblOtherHojinChoboGenzangaku4
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblOtherHojinChoboGenzangaku4.Appearance = Appearance28
        Me.lblOtherHojinChoboGenzangaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHojinChoboGenzangaku4.JustifyFull = True
        Me.lblOtherHojinChoboGenzangaku4.Location = New System.Drawing.Point(650, 62)
        Me.lblOtherHojinChoboGenzangaku4.Name = "lblOtherHojinChoboGenzangaku4"
        Me.lblOtherHojinChoboGenzangaku4.Size = New System.Drawing.Size(18, 20)
        Me.lblOtherHojinChoboGenzangaku4.TabIndex = 733
        Me.lblOtherHojinChoboGenzangaku4.Text = "19"
        '
        'lblOtherHojinChoboGenzangaku3
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblOtherHojinChoboGenzangaku3.Appearance = Appearance29
        Me.lblOtherHojinChoboGenzangaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblOtherHojinChoboGenzangaku3.JustifyPaddingLeft = 5
        Me.lblOtherHojinChoboGenzangaku3.JustifyPaddingRight = 2
        Me.lblOtherHojinChoboGenzangaku3.Location = New System.Drawing.Point(416, 80)
        Me.lblOtherHojinChoboGenzangaku3.Name = "lblOtherHojinChoboGenzangaku3"
        Me.lblOtherHojinChoboGenzangaku3.Size = New System.Drawing.Size(233, 14)
        Me.lblOtherHojinChoboGenzangaku3.TabIndex = 732
        Me.lblOtherHojinChoboGenzangaku3.Text = "(別表八(三)｢13｣の合計額)"
        '
        'lblOtherHojinChoboGenzangaku1
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblOtherHojinChoboGenzangaku1.Appearance = Appearance30
        Me.lblOtherHojinChoboGenzangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblOtherHojinChoboGenzangaku1.JustifyFull = True
        Me.lblOtherHojinChoboGenzangaku1.JustifyPaddingLeft = 5
        Me.lblOtherHojinChoboGenzangaku1.JustifyPaddingRight = 5
        Me.lblOtherHojinChoboGenzangaku1.Location = New System.Drawing.Point(416, 52)
        Me.lblOtherHojinChoboGenzangaku1.Name = "lblOtherHojinChoboGenzangaku1"
        Me.lblOtherHojinChoboGenzangaku1.Size = New System.Drawing.Size(233, 14)
        Me.lblOtherHojinChoboGenzangaku1.TabIndex = 731
        Me.lblOtherHojinChoboGenzangaku1.Text = "他の法人の株式又は出資の基準時の直前"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(24, 725)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine11.TabIndex = 730
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(25, 665)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine10.TabIndex = 729
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(416, 98)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine8.TabIndex = 724
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(24, 335)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 499)
        Me.JalnorexLine5.TabIndex = 723
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 335)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine3.TabIndex = 722
        Me.JalnorexLine3.TabStop = False
        '
        'lblShotokuKeisan1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblShotokuKeisan1.Appearance = Appearance26
        Me.lblShotokuKeisan1.Location = New System.Drawing.Point(4, 385)
        Me.lblShotokuKeisan1.Name = "lblShotokuKeisan1"
        Me.lblShotokuKeisan1.Size = New System.Drawing.Size(20, 446)
        Me.lblShotokuKeisan1.TabIndex = 721
        Me.lblShotokuKeisan1.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "得" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'txtShotokuChukanSaigaiKessonEkikinSannyuGaku
        '
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku.Location = New System.Drawing.Point(250, 747)
    End Sub

End Class
