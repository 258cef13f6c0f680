Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHeadKaisanShihonKingaku
        '
        Me.txtHeadKaisanShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKaisanShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKaisanShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.Location = New System.Drawing.Point(200, 38)
        Me.txtHeadKaisanShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKaisanShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKaisanShihonKingaku.Name = "txtHeadKaisanShihonKingaku"
        Me.txtHeadKaisanShihonKingaku.ReadOnly = True
        Me.txtHeadKaisanShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadKaisanShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKaisanShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinType), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.TabIndex = 1693
        Me.txtHeadKaisanShihonKingaku.TabStop = False
        Me.txtHeadKaisanShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadKaisanShihonKingaku.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku2
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku2.Appearance = appearance1
        Me.lblHeadKaisanShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku2.JustifyFull = True
        Me.lblHeadKaisanShihonKingaku2.Location = New System.Drawing.Point(10, 48)
        Me.lblHeadKaisanShihonKingaku2.Name = "lblHeadKaisanShihonKingaku2"
        Me.lblHeadKaisanShihonKingaku2.Size = New System.Drawing.Size(120, 15)
        Me.lblHeadKaisanShihonKingaku2.TabIndex = 1691
        Me.lblHeadKaisanShihonKingaku2.Text = "又は出資金の額）"
        '
        'lblHeadKaisanShihonKingaku1
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku1.Appearance = appearance2
        Me.lblHeadKaisanShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku1.JustifyFull = True
        Me.lblHeadKaisanShihonKingaku1.Location = New System.Drawing.Point(-4, 33)
        Me.lblHeadKaisanShihonKingaku1.Name = "lblHeadKaisanShihonKingaku1"
        Me.lblHeadKaisanShihonKingaku1.Size = New System.Drawing.Size(168, 15)
        Me.lblHeadKaisanShihonKingaku1.TabIndex = 1690
        Me.lblHeadKaisanShihonKingaku1.Text = "（解散日現在の資本金の額"
        '
        'lblHeadKimatsuShihonKingaku2
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku2.Appearance = appearance3
        Me.lblHeadKimatsuShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku2.Location = New System.Drawing.Point(10, 18)
        Me.lblHeadKimatsuShihonKingaku2.Name = "lblHeadKimatsuShihonKingaku2"
        Me.lblHeadKimatsuShihonKingaku2.Size = New System.Drawing.Size(152, 15)
        Me.lblHeadKimatsuShihonKingaku2.TabIndex = 1688
        Me.lblHeadKimatsuShihonKingaku2.Text = "又は出資金の額"
        '
        'lblHeadKimatsuShihonKingaku1
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku1.Appearance = appearance4
        Me.lblHeadKimatsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku1.Location = New System.Drawing.Point(10, 3)
        Me.lblHeadKimatsuShihonKingaku1.Name = "lblHeadKimatsuShihonKingaku1"
        Me.lblHeadKimatsuShihonKingaku1.Size = New System.Drawing.Size(152, 15)
        Me.lblHeadKimatsuShihonKingaku1.TabIndex = 1674
        Me.lblHeadKimatsuShihonKingaku1.Text = "期末現在の資本金の額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 98)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine34.TabIndex = 1687
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(0, 135)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine36.TabIndex = 1685
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine37.TabIndex = 1684
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 91)
        Me.JalnorexLine48.TabIndex = 1683
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(181, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine62.TabIndex = 1682
        Me.JalnorexLine62.TabStop = False
        '
        'txtHeadKimatsuShihonKingaku
        '
        Me.txtHeadKimatsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHeadKimatsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKimatsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.Location = New System.Drawing.Point(200, 8)
        Me.txtHeadKimatsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuShihonKingaku.Name = "txtHeadKimatsuShihonKingaku"
        Me.txtHeadKimatsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadKimatsuShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKimatsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinType), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.TabIndex = 16
        Me.txtHeadKimatsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadKimatsuShihonKingaku.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku3
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku3.Appearance = appearance5
        Me.lblHeadKaisanShihonKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku3.Location = New System.Drawing.Point(189, 42)
        Me.lblHeadKaisanShihonKingaku3.Name = "lblHeadKaisanShihonKingaku3"
        Me.lblHeadKaisanShihonKingaku3.Size = New System.Drawing.Size(136, 15)
        Me.lblHeadKaisanShihonKingaku3.TabIndex = 1692
        Me.lblHeadKaisanShihonKingaku3.Text = "(　　　　　　　　   )"
        '
        'lblHiChushoHojinKbn1
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblHiChushoHojinKbn1.Appearance = appearance6
        Me.lblHiChushoHojinKbn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiChushoHojinKbn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiChushoHojinKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn1.JustifyFull = True
        Me.lblHiChushoHojinKbn1.Location = New System.Drawing.Point(10, 66)
        Me.lblHiChushoHojinKbn1.Name = "lblHiChushoHojinKbn1"
        Me.lblHiChushoHojinKbn1.Size = New System.Drawing.Size(190, 15)
        Me.lblHiChushoHojinKbn1.TabIndex = 1698
        Me.lblHiChushoHojinKbn1.Text = "同上が1億円以下の普通法人のうち"
        '
        'lblHiChushoHojinKbn2
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblHiChushoHojinKbn2.Appearance = appearance7
        Me.lblHiChushoHojinKbn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiChushoHojinKbn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiChushoHojinKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn2.JustifyFull = True
        Me.lblHiChushoHojinKbn2.Location = New System.Drawing.Point(10, 82)
        Me.lblHiChushoHojinKbn2.Name = "lblHiChushoHojinKbn2"
        Me.lblHiChushoHojinKbn2.Size = New System.Drawing.Size(158, 15)
        Me.lblHiChushoHojinKbn2.TabIndex = 2513
        Me.lblHiChushoHojinKbn2.Text = "中小法人等に該当しないもの"
        '
        'lblPlate1
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblPlate1.Appearance = appearance8
        Me.lblPlate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate1.Location = New System.Drawing.Point(0, 0)
        Me.lblPlate1.Name = "lblPlate1"
        Me.lblPlate1.Size = New System.Drawing.Size(824, 74)
        Me.lblPlate1.TabIndex = 2234
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine66.Location = New System.Drawing.Point(648, 27)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(33, 48)
        Me.JalnorexLine66.TabIndex = 2397
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine65.Location = New System.Drawing.Point(606, 27)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(43, 48)
        Me.JalnorexLine65.TabIndex = 2396
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine64.Location = New System.Drawing.Point(416, 27)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(33, 48)
        Me.JalnorexLine64.TabIndex = 2395
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine63.Location = New System.Drawing.Point(759, 27)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(66, 48)
        Me.JalnorexLine63.TabIndex = 2394
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(466, 94)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine29.TabIndex = 1663
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(297, 75)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine30.TabIndex = 1664
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine183
        '
        Me.JalnorexLine183.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine183.Location = New System.Drawing.Point(708, 912)
        Me.JalnorexLine183.Name = "JalnorexLine183"
        Me.JalnorexLine183.Size = New System.Drawing.Size(61, 31)
        Me.JalnorexLine183.TabIndex = 2148
        Me.JalnorexLine183.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine179.Location = New System.Drawing.Point(387, 400)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(120, 32)
        Me.JalnorexLine179.TabIndex = 2143
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine174.Location = New System.Drawing.Point(298, 400)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(90, 32)
        Me.JalnorexLine174.TabIndex = 2138
        Me.JalnorexLine174.TabStop = False
        '
        'lblPlate2
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblPlate2.Appearance = appearance9
        Me.lblPlate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate2.Location = New System.Drawing.Point(0, 326)
        Me.lblPlate2.Name = "lblPlate2"
        Me.lblPlate2.Size = New System.Drawing.Size(825, 48)
        Me.lblPlate2.TabIndex = 2235
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 74)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(418, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 75)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 250)
        Me.JalnorexLine11.TabIndex = 1177
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 26)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 299)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(500, 150)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine16.TabIndex = 1593
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 208)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(500, 1)
        Me.JalnorexLine17.TabIndex = 1594
        Me.JalnorexLine17.TabStop = False
        '
        'lblHeadAddress2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblHeadAddress2.Appearance = appearance10
        Me.lblHeadAddress2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress2.Location = New System.Drawing.Point(4, 168)
        Me.lblHeadAddress2.Name = "lblHeadAddress2"
        Me.lblHeadAddress2.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress2.TabIndex = 1596
        Me.lblHeadAddress2.Text = "(本社)"
        '
        'lblHeadAddress
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblHeadAddress.Appearance = appearance11
        Me.lblHeadAddress.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress.Location = New System.Drawing.Point(4, 144)
        Me.lblHeadAddress.Name = "lblHeadAddress"
        Me.lblHeadAddress.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress.TabIndex = 1595
        Me.lblHeadAddress.Text = "所在地"
        '
        'txtHeadShinkokuKbn
        '
        Me.txtHeadShinkokuKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShinkokuKbn.Format = "H"
        Me.txtHeadShinkokuKbn.HighlightText = True
        Me.txtHeadShinkokuKbn.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadShinkokuKbn.Location = New System.Drawing.Point(776, 50)
        Me.txtHeadShinkokuKbn.MaxLength = 3
        Me.txtHeadShinkokuKbn.Name = "txtHeadShinkokuKbn"
        Me.txtHeadShinkokuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadShinkokuKbn.Size = New System.Drawing.Size(32, 20)
        Me.txtHeadShinkokuKbn.TabIndex = 7
        Me.txtHeadShinkokuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(416, 26)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(408, 2)
        Me.JalnorexLine2.TabIndex = 1619
        Me.JalnorexLine2.TabStop = False
        '
        'txtHeadJimusho
        '
        Me.txtHeadJimusho.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadJimusho.Format = "H"
        Me.txtHeadJimusho.HighlightText = True
        Me.txtHeadJimusho.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadJimusho.Location = New System.Drawing.Point(612, 50)
        Me.txtHeadJimusho.MaxLength = 3
        Me.txtHeadJimusho.Name = "txtHeadJimusho"
        Me.txtHeadJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadJimusho.Size = New System.Drawing.Size(32, 20)
        Me.txtHeadJimusho.TabIndex = 5
        Me.txtHeadJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblHeadShori1
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblHeadShori1.Appearance = appearance12
        Me.lblHeadShori1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShori1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShori1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShori1.Location = New System.Drawing.Point(419, 30)
        Me.lblHeadShori1.Name = "lblHeadShori1"
        Me.lblHeadShori1.Size = New System.Drawing.Size(28, 40)
        Me.lblHeadShori1.TabIndex = 1624
        Me.lblHeadShori1.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事項"
        '
        'lblHeadJimusho
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblHeadJimusho.Appearance = appearance13
        Me.lblHeadJimusho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadJimusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadJimusho.Location = New System.Drawing.Point(609, 32)
        Me.lblHeadJimusho.Name = "lblHeadJimusho"
        Me.lblHeadJimusho.Size = New System.Drawing.Size(39, 12)
        Me.lblHeadJimusho.TabIndex = 1626
        Me.lblHeadJimusho.Text = "事務所"
        '
        'lblHeadKbn
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblHeadKbn.Appearance = appearance14
        Me.lblHeadKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKbn.Location = New System.Drawing.Point(652, 32)
        Me.lblHeadKbn.Name = "lblHeadKbn"
        Me.lblHeadKbn.Size = New System.Drawing.Size(26, 12)
        Me.lblHeadKbn.TabIndex = 1627
        Me.lblHeadKbn.Text = "区分"
        '
        'lblHeadShinkokuKbn
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblHeadShinkokuKbn.Appearance = appearance15
        Me.lblHeadShinkokuKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShinkokuKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShinkokuKbn.Location = New System.Drawing.Point(767, 32)
        Me.lblHeadShinkokuKbn.Name = "lblHeadShinkokuKbn"
        Me.lblHeadShinkokuKbn.Size = New System.Drawing.Size(52, 12)
        Me.lblHeadShinkokuKbn.TabIndex = 1629
        Me.lblHeadShinkokuKbn.Text = "申告区分"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(416, 27)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(2, 48)
        Me.JalnorexLine5.TabIndex = 1631
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine12.Location = New System.Drawing.Point(680, 27)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine12.TabIndex = 1636
        Me.JalnorexLine12.TabStop = False
        '
        'lblHeadTono
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblHeadTono.Appearance = appearance16
        Me.lblHeadTono.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTono.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadTono.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTono.Location = New System.Drawing.Point(208, 80)
        Me.lblHeadTono.Name = "lblHeadTono"
        Me.lblHeadTono.Size = New System.Drawing.Size(16, 18)
        Me.lblHeadTono.TabIndex = 1639
        Me.lblHeadTono.Text = "殿"
        '
        'lblHeadKiso
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblHeadKiso.Appearance = appearance17
        Me.lblHeadKiso.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKiso.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKiso.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKiso.Location = New System.Drawing.Point(417, 80)
        Me.lblHeadKiso.Name = "lblHeadKiso"
        Me.lblHeadKiso.Size = New System.Drawing.Size(299, 12)
        Me.lblHeadKiso.TabIndex = 1640
        Me.lblHeadKiso.Text = "この申告の基礎"
        '
        'lblHeadShinkokuYMD
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblHeadShinkokuYMD.Appearance = appearance18
        Me.lblHeadShinkokuYMD.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShinkokuYMD.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShinkokuYMD.Enabled = False
        Me.lblHeadShinkokuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShinkokuYMD.Location = New System.Drawing.Point(716, 80)
        Me.lblHeadShinkokuYMD.Name = "lblHeadShinkokuYMD"
        Me.lblHeadShinkokuYMD.Size = New System.Drawing.Size(104, 12)
        Me.lblHeadShinkokuYMD.TabIndex = 1642
        Me.lblHeadShinkokuYMD.Text = "申告年月日"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(298, 94)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine4.TabIndex = 1643
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(716, 75)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine15.TabIndex = 1646
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(752, 94)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine22.TabIndex = 1652
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(787, 94)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine23.TabIndex = 1653
        Me.JalnorexLine23.TabStop = False
        '
        'lblShinkokuKisoDateYear
        '
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateYear.Appearance = appearance19
        Me.lblShinkokuKisoDateYear.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateYear.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateYear.Location = New System.Drawing.Point(486, 98)
        Me.lblShinkokuKisoDateYear.Name = "lblShinkokuKisoDateYear"
        Me.lblShinkokuKisoDateYear.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuKisoDateYear.TabIndex = 1654
        Me.lblShinkokuKisoDateYear.Text = "年"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub

End Class
