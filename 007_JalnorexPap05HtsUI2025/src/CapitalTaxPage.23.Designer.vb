Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHeadShori1
        '
        Me.lblHeadShori1.Location = New System.Drawing.Point(419, 30)
        Me.lblHeadShori1.Name = "lblHeadShori1"
        Me.lblHeadShori1.Size = New System.Drawing.Size(28, 40)
        Me.lblHeadShori1.TabIndex = 1624
        Me.lblHeadShori1.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事項"
        '
        'txtHeadJimusho
        '
        Me.txtHeadJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadJimusho.Format = "H"
        Me.txtHeadJimusho.HighlightText = True
        Me.txtHeadJimusho.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadJimusho.Location = New System.Drawing.Point(612, 50)
        Me.txtHeadJimusho.MaxLength = 3
        Me.txtHeadJimusho.Name = "txtHeadJimusho"
        Me.txtHeadJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadJimusho.Size = New System.Drawing.Size(32, 20)
        Me.txtHeadJimusho.TabIndex = 6
        Me.txtHeadJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(416, 26)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(408, 2)
        Me.JalnorexLine2.TabIndex = 1619
        Me.JalnorexLine2.TabStop = False
        '
        'txtHeadShinkokuKbn
        '
        Me.txtHeadShinkokuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShinkokuKbn.Format = "H"
        Me.txtHeadShinkokuKbn.HighlightText = True
        Me.txtHeadShinkokuKbn.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadShinkokuKbn.Location = New System.Drawing.Point(776, 50)
        Me.txtHeadShinkokuKbn.MaxLength = 3
        Me.txtHeadShinkokuKbn.Name = "txtHeadShinkokuKbn"
        Me.txtHeadShinkokuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadShinkokuKbn.Size = New System.Drawing.Size(32, 20)
        Me.txtHeadShinkokuKbn.TabIndex = 8
        Me.txtHeadShinkokuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtKazeiKin44
        '
        Me.txtKazeiKin44.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin44.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKin44.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtKazeiKin44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin44.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin44.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin44.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin44.Location = New System.Drawing.Point(188, 759)
        Me.txtKazeiKin44.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiKin44.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin44.Name = "txtKazeiKin44"
        Me.txtKazeiKin44.ReadOnly = True
        Me.txtKazeiKin44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiKin44.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin44.TabIndex = 85
        Me.txtKazeiKin44.TabStop = False
        Me.txtKazeiKin44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiKin44.Value = Nothing
        '
        'lblHeadAddress
        '
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblHeadAddress.Appearance = Appearance131
        Me.lblHeadAddress.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress.Location = New System.Drawing.Point(5, 142)
        Me.lblHeadAddress.Name = "lblHeadAddress"
        Me.lblHeadAddress.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress.TabIndex = 1595
        Me.lblHeadAddress.Text = "所在地"
        '
        'lblHeadAddress2
        '
        Appearance136.TextHAlignAsString = "Center"
        Appearance136.TextVAlignAsString = "Middle"
        Me.lblHeadAddress2.Appearance = Appearance136
        Me.lblHeadAddress2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress2.Location = New System.Drawing.Point(5, 173)
        Me.lblHeadAddress2.Name = "lblHeadAddress2"
        Me.lblHeadAddress2.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress2.TabIndex = 1596
        Me.lblHeadAddress2.Text = "(本社)"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(298, 168)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine16.TabIndex = 1593
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 26)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 299)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 75)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 250)
        Me.JalnorexLine11.TabIndex = 1177
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 74)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(418, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'lblHojinZeiEncho
        '
        Appearance137.TextVAlignAsString = "Middle"
        Me.lblHojinZeiEncho.Appearance = Appearance137
        Me.lblHojinZeiEncho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiEncho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiEncho.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiEncho.Location = New System.Drawing.Point(767, 1436)
        Me.lblHojinZeiEncho.Name = "lblHojinZeiEncho"
        Me.lblHojinZeiEncho.Size = New System.Drawing.Size(35, 34)
        Me.lblHojinZeiEncho.TabIndex = 2032
        Me.lblHojinZeiEncho.Text = "法人税"
        '
        'lblPlate2
        '
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblPlate2.Appearance = Appearance138
        Me.lblPlate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate2.Location = New System.Drawing.Point(0, 326)
        Me.lblPlate2.Name = "lblPlate2"
        Me.lblPlate2.Size = New System.Drawing.Size(825, 48)
        Me.lblPlate2.TabIndex = 2235
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine174.Location = New System.Drawing.Point(299, 401)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine174.TabIndex = 2138
        Me.JalnorexLine174.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine179.Location = New System.Drawing.Point(386, 401)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine179.TabIndex = 2143
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine178.Location = New System.Drawing.Point(299, 721)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine178.TabIndex = 2142
        Me.JalnorexLine178.TabStop = False
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine177.Location = New System.Drawing.Point(299, 657)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine177.TabIndex = 2141
        Me.JalnorexLine177.TabStop = False
        '
        'JalnorexLine176
        '
        Me.JalnorexLine176.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine176.Location = New System.Drawing.Point(299, 593)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine176.TabIndex = 2140
        Me.JalnorexLine176.TabStop = False
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine175.Location = New System.Drawing.Point(299, 529)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine175.TabIndex = 2139
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine182.Location = New System.Drawing.Point(386, 721)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine182.TabIndex = 2147
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine180
        '
        Me.JalnorexLine180.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine180.Location = New System.Drawing.Point(386, 657)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine180.TabIndex = 2146
        Me.JalnorexLine180.TabStop = False
        '
        'JalnorexLine181
        '
        Me.JalnorexLine181.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine181.Location = New System.Drawing.Point(386, 593)
        Me.JalnorexLine181.Name = "JalnorexLine181"
        Me.JalnorexLine181.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine181.TabIndex = 2145
        Me.JalnorexLine181.TabStop = False
        '
        'JalnorexLine183
        '
        Me.JalnorexLine183.LineType = JalnorexLine.LineTypes.Upper
        Me.JalnorexLine183.Location = New System.Drawing.Point(704, 913)
        Me.JalnorexLine183.Name = "JalnorexLine183"
        Me.JalnorexLine183.Size = New System.Drawing.Size(65, 31)
        Me.JalnorexLine183.TabIndex = 2148
        Me.JalnorexLine183.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(466, 94)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine29.TabIndex = 1663
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine185
        '
        Me.JalnorexLine185.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine185.LineWidth = 2
        Me.JalnorexLine185.Location = New System.Drawing.Point(400, 1721)
        Me.JalnorexLine185.Name = "JalnorexLine185"
        Me.JalnorexLine185.Size = New System.Drawing.Size(426, 79)
        Me.JalnorexLine185.TabIndex = 2379
        Me.JalnorexLine185.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine63.Location = New System.Drawing.Point(759, 27)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(66, 48)
        Me.JalnorexLine63.TabIndex = 2394
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine64.Location = New System.Drawing.Point(416, 27)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(33, 48)
        Me.JalnorexLine64.TabIndex = 2395
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine65.Location = New System.Drawing.Point(606, 27)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(43, 48)
        Me.JalnorexLine65.TabIndex = 2396
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine66.Location = New System.Drawing.Point(648, 27)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(33, 48)
        Me.JalnorexLine66.TabIndex = 2397
        Me.JalnorexLine66.TabStop = False
        '
        'lblPlate1
        '
        Appearance150.TextHAlignAsString = "Center"
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblPlate1.Appearance = Appearance150
        Me.lblPlate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate1.Location = New System.Drawing.Point(0, 0)
        Me.lblPlate1.Name = "lblPlate1"
        Me.lblPlate1.Size = New System.Drawing.Size(824, 74)
        Me.lblPlate1.TabIndex = 2234
        '
        'lblKingaku13
        '
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblKingaku13.Appearance = Appearance151
        Me.lblKingaku13.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13.Location = New System.Drawing.Point(512, 820)
        Me.lblKingaku13.Name = "lblKingaku13"
        Me.lblKingaku13.Size = New System.Drawing.Size(165, 26)
        Me.lblKingaku13.TabIndex = 2496
        Me.lblKingaku13.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既納付確定当期分法人税割額"
        '
        'lblKingaku19
        '
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblKingaku19.Appearance = Appearance152
        Me.lblKingaku19.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku19.Location = New System.Drawing.Point(529, 979)
        Me.lblKingaku19.Name = "lblKingaku19"
        Me.lblKingaku19.Size = New System.Drawing.Size(153, 26)
        Me.lblKingaku19.TabIndex = 2497
        Me.lblKingaku19.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既納付確定当期分均等割額"
        '
        'lblKingaku47
        '
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblKingaku47.Appearance = Appearance153
        Me.lblKingaku47.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku47.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku47.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku47.Location = New System.Drawing.Point(254, 851)
        Me.lblKingaku47.Name = "lblKingaku47"
        Me.lblKingaku47.Size = New System.Drawing.Size(103, 30)
        Me.lblKingaku47.TabIndex = 2498
        Me.lblKingaku47.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既に納付の確定した     当期分の事業税額"
        '
        'lblHeadTel
        '
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblHeadTel.Appearance = Appearance154
        Me.lblHeadTel.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTel.Location = New System.Drawing.Point(90, 240)
        Me.lblHeadTel.Name = "lblHeadTel"
        Me.lblHeadTel.Size = New System.Drawing.Size(208, 16)
        Me.lblHeadTel.TabIndex = 1475
        Me.lblHeadTel.Text = "(電話　　　　　　　       　   )"
        '
        'lblEltaxTeishutsusaki2
        '
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblEltaxTeishutsusaki2.Appearance = Appearance155
        Me.lblEltaxTeishutsusaki2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblEltaxTeishutsusaki2.Location = New System.Drawing.Point(19, 111)
        Me.lblEltaxTeishutsusaki2.Name = "lblEltaxTeishutsusaki2"
        Me.lblEltaxTeishutsusaki2.Size = New System.Drawing.Size(72, 12)
        Me.lblEltaxTeishutsusaki2.TabIndex = 2513
        Me.lblEltaxTeishutsusaki2.Text = "場合の提出先"
        '
        'lblEltaxTeishutsusaki1
        '
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblEltaxTeishutsusaki1.Appearance = Appearance156
        Me.lblEltaxTeishutsusaki1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblEltaxTeishutsusaki1.Location = New System.Drawing.Point(19, 99)
        Me.lblEltaxTeishutsusaki1.Name = "lblEltaxTeishutsusaki1"
        Me.lblEltaxTeishutsusaki1.Size = New System.Drawing.Size(72, 12)
        Me.lblEltaxTeishutsusaki1.TabIndex = 2508
        Me.lblEltaxTeishutsusaki1.Text = "電子申告の"
        '
        'lblForeignShotokuKojoGaku
        '
        Appearance157.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku.Appearance = Appearance157
        Me.lblForeignShotokuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblForeignShotokuKojoGaku.Location = New System.Drawing.Point(512, 691)
        Me.lblForeignShotokuKojoGaku.Name = "lblForeignShotokuKojoGaku"
        Me.lblForeignShotokuKojoGaku.Size = New System.Drawing.Size(164, 30)
        Me.lblForeignShotokuKojoGaku.TabIndex = 2581
        Me.lblForeignShotokuKojoGaku.Text = "外国関係会社等に係る控除対　象所得税額等相当額の控除額"
        '
        'txtForeignShotokuKojoGaku
        '
        Me.txtForeignShotokuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtForeignShotokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.Location = New System.Drawing.Point(712, 695)
        Me.txtForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuKojoGaku.Name = "txtForeignShotokuKojoGaku"
        Me.txtForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignShotokuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.TabIndex = 23
        Me.txtForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtForeignShotokuKojoGaku.Value = Nothing
        '
        'lblForeignShotokuKojoGakuNo
        '
        Me.lblForeignShotokuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignShotokuKojoGakuNo.IsEllipse = True
        Me.lblForeignShotokuKojoGakuNo.Location = New System.Drawing.Point(684, 695)
        Me.lblForeignShotokuKojoGakuNo.Name = "lblForeignShotokuKojoGakuNo"
        Me.lblForeignShotokuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblForeignShotokuKojoGakuNo.TabIndex = 2580
        Me.lblForeignShotokuKojoGakuNo.TabStop = False
        Me.lblForeignShotokuKojoGakuNo.Text = "10"
        Me.lblForeignShotokuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.LineWidth = 2
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine20.TabIndex = 1702
        Me.JalnorexLine20.TabStop = False
        '
        'lblNofusubekiTokubetsuzeigaku
        '
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigaku.Appearance = Appearance145
        Me.lblNofusubekiTokubetsuzeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(2, 1273)
        Me.lblNofusubekiTokubetsuzeigaku.Name = "lblNofusubekiTokubetsuzeigaku"
        Me.lblNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(104, 8)
        Me.lblNofusubekiTokubetsuzeigaku.TabIndex = 2438
        Me.lblNofusubekiTokubetsuzeigaku.Text = "この申告により納付すべき"
        '
        'lblKanpuShiharai
        '
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblKanpuShiharai.Appearance = Appearance139
        Me.lblKanpuShiharai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanpuShiharai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanpuShiharai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuShiharai.Location = New System.Drawing.Point(508, 1608)
        Me.lblKanpuShiharai.Name = "lblKanpuShiharai"
        Me.lblKanpuShiharai.Size = New System.Drawing.Size(131, 58)
        Me.lblKanpuShiharai.TabIndex = 2119
        Me.lblKanpuShiharai.Text = "還付を受けようとする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金融機関及び支払方法"
        '
        'lblJigyoZeiEncho
        '
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiEncho.Appearance = Appearance146
        Me.lblJigyoZeiEncho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiEncho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiEncho.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiEncho.Location = New System.Drawing.Point(710, 1436)
        Me.lblJigyoZeiEncho.Name = "lblJigyoZeiEncho"
        Me.lblJigyoZeiEncho.Size = New System.Drawing.Size(35, 34)
        Me.lblJigyoZeiEncho.TabIndex = 2031
        Me.lblJigyoZeiEncho.Text = "事業税"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(360, 1169)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 497)
        Me.JalnorexLine81.TabIndex = 2414
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLabel2
        '
        Appearance144.TextHAlignAsString = "Center"
        Appearance144.TextVAlignAsString = "Middle"
        Me.JalnorexLabel2.Appearance = Appearance144
        Me.JalnorexLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(0, 1714)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(826, 87)
        Me.JalnorexLabel2.TabIndex = 3205
        '
        'lblKaisanShihonShihonJoyokinGassanGaku1
        '
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Appearance = Appearance140
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.JustifyFull = True
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Location = New System.Drawing.Point(299, 245)
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Name = "lblKaisanShihonShihonJoyokinGassanGaku1"
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Size = New System.Drawing.Size(104, 12)
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.TabIndex = 3219
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Text = "（解散日現在の額）"
        '
        'lblKaisanShihonShihonJoyokinGassanGaku2
        '
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Appearance = Appearance141
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Location = New System.Drawing.Point(403, 243)
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Name = "lblKaisanShihonShihonJoyokinGassanGaku2"
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Size = New System.Drawing.Size(136, 15)
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.TabIndex = 3220
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Text = "(　　　　　　　　   )"
        '
        'lblShihonShihonJoyokinGassanGaku2
        '
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblShihonShihonJoyokinGassanGaku2.Appearance = Appearance142
        Me.lblShihonShihonJoyokinGassanGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonShihonJoyokinGassanGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonShihonJoyokinGassanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShihonJoyokinGassanGaku2.JustifyFull = True
        Me.lblShihonShihonJoyokinGassanGaku2.Location = New System.Drawing.Point(298, 231)
        Me.lblShihonShihonJoyokinGassanGaku2.Name = "lblShihonShihonJoyokinGassanGaku2"
        Me.lblShihonShihonJoyokinGassanGaku2.Size = New System.Drawing.Size(105, 12)
        Me.lblShihonShihonJoyokinGassanGaku2.TabIndex = 3218
        Me.lblShihonShihonJoyokinGassanGaku2.Text = "資本剰余金の額の合算額"
        '
        'lblShihonShihonJoyokinGassanGaku1
        '
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblShihonShihonJoyokinGassanGaku1.Appearance = Appearance143
        Me.lblShihonShihonJoyokinGassanGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonShihonJoyokinGassanGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonShihonJoyokinGassanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShihonJoyokinGassanGaku1.JustifyFull = True
        Me.lblShihonShihonJoyokinGassanGaku1.Location = New System.Drawing.Point(298, 217)
        Me.lblShihonShihonJoyokinGassanGaku1.Name = "lblShihonShihonJoyokinGassanGaku1"
        Me.lblShihonShihonJoyokinGassanGaku1.Size = New System.Drawing.Size(105, 12)
    End Sub

End Class
