Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase


    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKeizokuKoyoshaKyuyoShikyuGaku2
        '
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.Text = "(別表六(二十四)付表一「19の①」)"
        '
        'lblKeizokuKoyoshaKyuyoShikyuGaku1
        '
        Appearance43.TextVAlignAsString = "Bottom"
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.Appearance = Appearance43
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.Location = New System.Drawing.Point(34, 528)
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.Name = "lblKeizokuKoyoshaKyuyoShikyuGaku1"
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.Size = New System.Drawing.Size(212, 34)
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.TabIndex = 2180
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku1.Text = "継続雇用者給与等支給額"
        '
        'txtKeizokuKoyoshaKyuyoShikyuGaku
        '
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(277, 553)
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Name = "txtKeizokuKoyoshaKyuyoShikyuGaku"
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.TabIndex = 11
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.TabStop = False
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKeizokuKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'linlblKyoikuKunrenhiZokaRate
        '
        Me.linlblKyoikuKunrenhiZokaRate.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.linlblKyoikuKunrenhiZokaRate.Location = New System.Drawing.Point(121, 1089)
        Me.linlblKyoikuKunrenhiZokaRate.Name = "linlblKyoikuKunrenhiZokaRate"
        Me.linlblKyoikuKunrenhiZokaRate.Size = New System.Drawing.Size(30, 1)
        Me.linlblKyoikuKunrenhiZokaRate.TabIndex = 2176
        Me.linlblKyoikuKunrenhiZokaRate.TabStop = False
        '
        'lblKyoikuKunrenhiZokaRate3
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiZokaRate3.Appearance = Appearance44
        Me.lblKyoikuKunrenhiZokaRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaRate3.JustifyPaddingLeft = 1
        Me.lblKyoikuKunrenhiZokaRate3.JustifyPaddingRight = 1
        Me.lblKyoikuKunrenhiZokaRate3.Location = New System.Drawing.Point(116, 1092)
        Me.lblKyoikuKunrenhiZokaRate3.Name = "lblKyoikuKunrenhiZokaRate3"
        Me.lblKyoikuKunrenhiZokaRate3.Size = New System.Drawing.Size(40, 15)
        Me.lblKyoikuKunrenhiZokaRate3.TabIndex = 2173
        Me.lblKyoikuKunrenhiZokaRate3.Text = "(16)"
        '
        'lblKyoikuKunrenhiZokaRate2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiZokaRate2.Appearance = Appearance29
        Me.lblKyoikuKunrenhiZokaRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaRate2.JustifyPaddingLeft = 1
        Me.lblKyoikuKunrenhiZokaRate2.JustifyPaddingRight = 1
        Me.lblKyoikuKunrenhiZokaRate2.Location = New System.Drawing.Point(116, 1075)
        Me.lblKyoikuKunrenhiZokaRate2.Name = "lblKyoikuKunrenhiZokaRate2"
        Me.lblKyoikuKunrenhiZokaRate2.Size = New System.Drawing.Size(40, 15)
        Me.lblKyoikuKunrenhiZokaRate2.TabIndex = 2174
        Me.lblKyoikuKunrenhiZokaRate2.Text = "(17)"
        '
        'lblKyoikuKunrenhiZokaRate1
        '
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblKyoikuKunrenhiZokaRate1.Appearance = Appearance2
        Me.lblKyoikuKunrenhiZokaRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaRate1.JustifyFull = True
        Me.lblKyoikuKunrenhiZokaRate1.JustifyPaddingLeft = 1
        Me.lblKyoikuKunrenhiZokaRate1.JustifyPaddingRight = 1
        Me.lblKyoikuKunrenhiZokaRate1.Location = New System.Drawing.Point(34, 1053)
        Me.lblKyoikuKunrenhiZokaRate1.Name = "lblKyoikuKunrenhiZokaRate1"
        Me.lblKyoikuKunrenhiZokaRate1.Size = New System.Drawing.Size(212, 20)
        Me.lblKyoikuKunrenhiZokaRate1.TabIndex = 2175
        Me.lblKyoikuKunrenhiZokaRate1.Text = "教育訓練費増加割合"
        '
        'lblKyoikuKunrenhiZokaRate4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiZokaRate4.Appearance = Appearance3
        Me.lblKyoikuKunrenhiZokaRate4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaRate4.Location = New System.Drawing.Point(34, 1107)
        Me.lblKyoikuKunrenhiZokaRate4.Name = "lblKyoikuKunrenhiZokaRate4"
        Me.lblKyoikuKunrenhiZokaRate4.Size = New System.Drawing.Size(212, 15)
        Me.lblKyoikuKunrenhiZokaRate4.TabIndex = 2177
        Me.lblKyoikuKunrenhiZokaRate4.Text = "((16)＝０の場合は０)"
        '
        'lblKyoikuKunrenhiZokaGaku3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblKyoikuKunrenhiZokaGaku3.Appearance = Appearance4
        Me.lblKyoikuKunrenhiZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaGaku3.Location = New System.Drawing.Point(34, 1028)
        Me.lblKyoikuKunrenhiZokaGaku3.Name = "lblKyoikuKunrenhiZokaGaku3"
        Me.lblKyoikuKunrenhiZokaGaku3.Size = New System.Drawing.Size(212, 20)
        Me.lblKyoikuKunrenhiZokaGaku3.TabIndex = 2170
        Me.lblKyoikuKunrenhiZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKyoikuKunrenhiZokaGaku2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiZokaGaku2.Appearance = Appearance5
        Me.lblKyoikuKunrenhiZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaGaku2.Location = New System.Drawing.Point(34, 1006)
        Me.lblKyoikuKunrenhiZokaGaku2.Name = "lblKyoikuKunrenhiZokaGaku2"
        Me.lblKyoikuKunrenhiZokaGaku2.Size = New System.Drawing.Size(212, 20)
        Me.lblKyoikuKunrenhiZokaGaku2.TabIndex = 2171
        Me.lblKyoikuKunrenhiZokaGaku2.Text = "(15)－(16)"
        '
        'lblKyoikuKunrenhiZokaGaku1
        '
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblKyoikuKunrenhiZokaGaku1.Appearance = Appearance6
        Me.lblKyoikuKunrenhiZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaGaku1.JustifyFull = True
        Me.lblKyoikuKunrenhiZokaGaku1.JustifyPaddingLeft = 1
        Me.lblKyoikuKunrenhiZokaGaku1.JustifyPaddingRight = 1
        Me.lblKyoikuKunrenhiZokaGaku1.Location = New System.Drawing.Point(34, 978)
        Me.lblKyoikuKunrenhiZokaGaku1.Name = "lblKyoikuKunrenhiZokaGaku1"
        Me.lblKyoikuKunrenhiZokaGaku1.Size = New System.Drawing.Size(212, 24)
        Me.lblKyoikuKunrenhiZokaGaku1.TabIndex = 2172
        Me.lblKyoikuKunrenhiZokaGaku1.Text = "教育訓練費増加額"
        '
        'lblHikakuKyoikuKunrenhiGaku1
        '
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblHikakuKyoikuKunrenhiGaku1.Appearance = Appearance7
        Me.lblHikakuKyoikuKunrenhiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuKunrenhiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKunrenhiGaku1.JustifyFull = True
        Me.lblHikakuKyoikuKunrenhiGaku1.JustifyPaddingLeft = 1
        Me.lblHikakuKyoikuKunrenhiGaku1.JustifyPaddingRight = 1
        Me.lblHikakuKyoikuKunrenhiGaku1.Location = New System.Drawing.Point(34, 903)
        Me.lblHikakuKyoikuKunrenhiGaku1.Name = "lblHikakuKyoikuKunrenhiGaku1"
        Me.lblHikakuKyoikuKunrenhiGaku1.Size = New System.Drawing.Size(212, 34)
        Me.lblHikakuKyoikuKunrenhiGaku1.TabIndex = 2169
        Me.lblHikakuKyoikuKunrenhiGaku1.Text = "比較教育訓練費の額"
        '
        'lblHikakuKyoikuKunrenhiGaku2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Top"
        Me.lblHikakuKyoikuKunrenhiGaku2.Appearance = Appearance8
        Me.lblHikakuKyoikuKunrenhiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuKunrenhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKunrenhiGaku2.Location = New System.Drawing.Point(34, 943)
        Me.lblHikakuKyoikuKunrenhiGaku2.Name = "lblHikakuKyoikuKunrenhiGaku2"
        Me.lblHikakuKyoikuKunrenhiGaku2.Size = New System.Drawing.Size(212, 28)
        Me.lblHikakuKyoikuKunrenhiGaku2.TabIndex = 2168
        Me.lblHikakuKyoikuKunrenhiGaku2.Text = "(別表六(二十四)付表一「24」)"
        '
        'lblKyoikuKunrenhiGaku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiGaku.Appearance = Appearance9
        Me.lblKyoikuKunrenhiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyoikuKunrenhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiGaku.JustifyFull = True
        Me.lblKyoikuKunrenhiGaku.JustifyPaddingLeft = 1
        Me.lblKyoikuKunrenhiGaku.JustifyPaddingRight = 1
        Me.lblKyoikuKunrenhiGaku.Location = New System.Drawing.Point(34, 828)
        Me.lblKyoikuKunrenhiGaku.Name = "lblKyoikuKunrenhiGaku"
        Me.lblKyoikuKunrenhiGaku.Size = New System.Drawing.Size(212, 70)
        Me.lblKyoikuKunrenhiGaku.TabIndex = 2167
        Me.lblKyoikuKunrenhiGaku.Text = "教育訓練費の額"
        '
        'txtKyoikuKunrenhiZokaRate
        '
        Me.txtKyoikuKunrenhiZokaRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKyoikuKunrenhiZokaRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyoikuKunrenhiZokaRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyoikuKunrenhiZokaRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKyoikuKunrenhiZokaRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyoikuKunrenhiZokaRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyoikuKunrenhiZokaRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKyoikuKunrenhiZokaRate.Location = New System.Drawing.Point(277, 1078)
        Me.txtKyoikuKunrenhiZokaRate.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 327680})
        Me.txtKyoikuKunrenhiZokaRate.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147155968})
        Me.txtKyoikuKunrenhiZokaRate.Name = "txtKyoikuKunrenhiZokaRate"
        Me.txtKyoikuKunrenhiZokaRate.ReadOnly = True
        Me.txtKyoikuKunrenhiZokaRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyoikuKunrenhiZokaRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKyoikuKunrenhiZokaRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyoikuKunrenhiZokaRate.TabIndex = 18
        Me.txtKyoikuKunrenhiZokaRate.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKyoikuKunrenhiZokaRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyoikuKunrenhiZokaRate.Value = Nothing
        '
        'txtKyoikuKunrenhiZokaGaku
        '
        Me.txtKyoikuKunrenhiZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyoikuKunrenhiZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyoikuKunrenhiZokaGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyoikuKunrenhiZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyoikuKunrenhiZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyoikuKunrenhiZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyoikuKunrenhiZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyoikuKunrenhiZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyoikuKunrenhiZokaGaku.Location = New System.Drawing.Point(277, 1003)
        Me.txtKyoikuKunrenhiZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyoikuKunrenhiZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyoikuKunrenhiZokaGaku.Name = "txtKyoikuKunrenhiZokaGaku"
        Me.txtKyoikuKunrenhiZokaGaku.ReadOnly = True
        Me.txtKyoikuKunrenhiZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyoikuKunrenhiZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKyoikuKunrenhiZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyoikuKunrenhiZokaGaku.TabIndex = 17
        Me.txtKyoikuKunrenhiZokaGaku.TabStop = False
        Me.txtKyoikuKunrenhiZokaGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyoikuKunrenhiZokaGaku.Value = Nothing
        '
        'txtHikakuKyoikuKunrenhiGaku
        '
        Me.txtHikakuKyoikuKunrenhiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKunrenhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuKunrenhiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKyoikuKunrenhiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKunrenhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKunrenhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKunrenhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuKunrenhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKunrenhiGaku.Location = New System.Drawing.Point(277, 928)
        Me.txtHikakuKyoikuKunrenhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyoikuKunrenhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyoikuKunrenhiGaku.Name = "txtHikakuKyoikuKunrenhiGaku"
        Me.txtHikakuKyoikuKunrenhiGaku.ReadOnly = True
        Me.txtHikakuKyoikuKunrenhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHikakuKyoikuKunrenhiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyoikuKunrenhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKunrenhiGaku.TabIndex = 16
        Me.txtHikakuKyoikuKunrenhiGaku.TabStop = False
        Me.txtHikakuKyoikuKunrenhiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHikakuKyoikuKunrenhiGaku.Value = Nothing
        '
        'txtKyoikuKunrenhiGaku
        '
        Me.txtKyoikuKunrenhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyoikuKunrenhiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKyoikuKunrenhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyoikuKunrenhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyoikuKunrenhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyoikuKunrenhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyoikuKunrenhiGaku.Location = New System.Drawing.Point(277, 853)
        Me.txtKyoikuKunrenhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyoikuKunrenhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyoikuKunrenhiGaku.Name = "txtKyoikuKunrenhiGaku"
        Me.txtKyoikuKunrenhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyoikuKunrenhiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKyoikuKunrenhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKyoikuKunrenhiGaku.TabIndex = 15
        Me.txtKyoikuKunrenhiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKyoikuKunrenhiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKyoikuKunrenhiGaku.Value = Nothing
        '
        'lblKyoikuKunrenhiZokaRateNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiZokaRateNo.Appearance = Appearance10
        Me.lblKyoikuKunrenhiZokaRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaRateNo.Location = New System.Drawing.Point(250, 1051)
        Me.lblKyoikuKunrenhiZokaRateNo.Name = "lblKyoikuKunrenhiZokaRateNo"
        Me.lblKyoikuKunrenhiZokaRateNo.Size = New System.Drawing.Size(20, 70)
        Me.lblKyoikuKunrenhiZokaRateNo.TabIndex = 2162
        Me.lblKyoikuKunrenhiZokaRateNo.Text = "18"
        '
        'lblKyoikuKunrenhiZokaGakuNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiZokaGakuNo.Appearance = Appearance14
        Me.lblKyoikuKunrenhiZokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiZokaGakuNo.Location = New System.Drawing.Point(250, 976)
        Me.lblKyoikuKunrenhiZokaGakuNo.Name = "lblKyoikuKunrenhiZokaGakuNo"
        Me.lblKyoikuKunrenhiZokaGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblKyoikuKunrenhiZokaGakuNo.TabIndex = 2161
        Me.lblKyoikuKunrenhiZokaGakuNo.Text = "17"
        '
        'lblHikakuKyoikuKunrenhiGakuNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuKunrenhiGakuNo.Appearance = Appearance12
        Me.lblHikakuKyoikuKunrenhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKunrenhiGakuNo.Location = New System.Drawing.Point(250, 901)
        Me.lblHikakuKyoikuKunrenhiGakuNo.Name = "lblHikakuKyoikuKunrenhiGakuNo"
        Me.lblHikakuKyoikuKunrenhiGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblHikakuKyoikuKunrenhiGakuNo.TabIndex = 2160
        Me.lblHikakuKyoikuKunrenhiGakuNo.Text = "16"
        '
        'lblKyoikuKunrenhiGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiGakuNo.Appearance = Appearance11
        Me.lblKyoikuKunrenhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiGakuNo.Location = New System.Drawing.Point(250, 826)
        Me.lblKyoikuKunrenhiGakuNo.Name = "lblKyoikuKunrenhiGakuNo"
        Me.lblKyoikuKunrenhiGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblKyoikuKunrenhiGakuNo.TabIndex = 2159
        Me.lblKyoikuKunrenhiGakuNo.Text = "15"
        '
        'lblKyoikuKunrenhiCalc
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiCalc.Appearance = Appearance13
        Me.lblKyoikuKunrenhiCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiCalc.Location = New System.Drawing.Point(2, 833)
        Me.lblKyoikuKunrenhiCalc.Name = "lblKyoikuKunrenhiCalc"
        Me.lblKyoikuKunrenhiCalc.Size = New System.Drawing.Size(28, 290)
        Me.lblKyoikuKunrenhiCalc.TabIndex = 2158
        Me.lblKyoikuKunrenhiCalc.Text = "教育訓練費増加割合の計算"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine20.Location = New System.Drawing.Point(30, 1050)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine20.TabIndex = 2157
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine14.Location = New System.Drawing.Point(30, 975)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine14.TabIndex = 2156
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine13.Location = New System.Drawing.Point(30, 900)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine13.TabIndex = 2155
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 825)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine3.TabIndex = 2154
        Me.JalnorexLine3.TabStop = False
        '
        'lblKoyoshaKyuyoGaku2
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Top"
        Me.lblKoyoshaKyuyoGaku2.Appearance = Appearance57
        Me.lblKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(4, 42)
        Me.lblKoyoshaKyuyoGaku2.Name = "lblKoyoshaKyuyoGaku2"
        Me.lblKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(240, 28)
        Me.lblKoyoshaKyuyoGaku2.TabIndex = 2152
        Me.lblKoyoshaKyuyoGaku2.Text = "(別表六(二十四)付表一「4」)"
        '
        'lblKoyoshaKyuyoGaku1
        '
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblKoyoshaKyuyoGaku1.Appearance = Appearance58
        Me.lblKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoGaku1.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoGaku1.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(4, 2)
        Me.lblKoyoshaKyuyoGaku1.Name = "lblKoyoshaKyuyoGaku1"
        Me.lblKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(240, 34)
        Me.lblKoyoshaKyuyoGaku1.TabIndex = 2153
        Me.lblKoyoshaKyuyoGaku1.Text = "雇用者給与等支給額"
        '
        'txtKoyoshaKyuyoGaku
        '
        Me.txtKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoGaku.Location = New System.Drawing.Point(277, 28)
        Me.txtKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyoGaku.Name = "txtKoyoshaKyuyoGaku"
        Me.txtKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoGaku.TabIndex = 4
        Me.txtKoyoshaKyuyoGaku.TabStop = False
        Me.txtKoyoshaKyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKoyoshaKyuyoGaku.Value = Nothing
        '
        'lblChoseiKoyoshaKyuyoGakuNo
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGakuNo.Appearance = Appearance59
        Me.lblChoseiKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
