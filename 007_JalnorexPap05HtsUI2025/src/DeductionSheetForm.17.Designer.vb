Partial Class frmHtsB04
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblGensanKagonoKanpuKin2
        '
        Me.lblGensanKagonoKanpuKin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanKagonoKanpuKin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanKagonoKanpuKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanKagonoKanpuKin2.Location = New System.Drawing.Point(329, 785)
        Me.lblGensanKagonoKanpuKin2.Name = "lblGensanKagonoKanpuKin2"
        Me.lblGensanKagonoKanpuKin2.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanKagonoKanpuKin2.TabIndex = 163
        Me.lblGensanKagonoKanpuKin2.Text = "18"
        '
        'lblGensanShokei2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblGensanShokei2.Appearance = Appearance1
        Me.lblGensanShokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanShokei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanShokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanShokei2.Location = New System.Drawing.Point(328, 1112)
        Me.lblGensanShokei2.Name = "lblGensanShokei2"
        Me.lblGensanShokei2.Size = New System.Drawing.Size(21, 42)
        Me.lblGensanShokei2.TabIndex = 171
        Me.lblGensanShokei2.Text = "22"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.YokoNijyuu
        Me.JalnorexLine38.Location = New System.Drawing.Point(32, 809)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine38.TabIndex = 169
        Me.JalnorexLine38.TabStop = False
        '
        'lblGensanFusannyugaku1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblGensanFusannyugaku1.Appearance = Appearance2
        Me.lblGensanFusannyugaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanFusannyugaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanFusannyugaku1.JustifyFull = True
        Me.lblGensanFusannyugaku1.Location = New System.Drawing.Point(36, 676)
        Me.lblGensanFusannyugaku1.Name = "lblGensanFusannyugaku1"
        Me.lblGensanFusannyugaku1.Size = New System.Drawing.Size(288, 15)
        Me.lblGensanFusannyugaku1.TabIndex = 152
        Me.lblGensanFusannyugaku1.Text = "受取配当等の益金不算入額"
        '
        'lblGensanKagonoKanpuKin1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblGensanKagonoKanpuKin1.Appearance = Appearance3
        Me.lblGensanKagonoKanpuKin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanKagonoKanpuKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanKagonoKanpuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanKagonoKanpuKin1.JustifyFull = True
        Me.lblGensanKagonoKanpuKin1.Location = New System.Drawing.Point(36, 783)
        Me.lblGensanKagonoKanpuKin1.Name = "lblGensanKagonoKanpuKin1"
        Me.lblGensanKagonoKanpuKin1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanKagonoKanpuKin1.TabIndex = 158
        Me.lblGensanKagonoKanpuKin1.Text = "法人税等の中間納付額及び過誤納に係る還付金額"
        '
        'lblGensanKurimodoshiKanpuKin1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblGensanKurimodoshiKanpuKin1.Appearance = Appearance4
        Me.lblGensanKurimodoshiKanpuKin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanKurimodoshiKanpuKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanKurimodoshiKanpuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanKurimodoshiKanpuKin1.JustifyFull = True
        Me.lblGensanKurimodoshiKanpuKin1.Location = New System.Drawing.Point(36, 811)
        Me.lblGensanKurimodoshiKanpuKin1.Name = "lblGensanKurimodoshiKanpuKin1"
        Me.lblGensanKurimodoshiKanpuKin1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanKurimodoshiKanpuKin1.TabIndex = 162
        Me.lblGensanKurimodoshiKanpuKin1.Text = "所得税額等及び欠損金の繰戻しによる還付金額等"
        '
        'lblGensanJigyoZeigaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblGensanJigyoZeigaku1.Appearance = Appearance5
        Me.lblGensanJigyoZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanJigyoZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanJigyoZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanJigyoZeigaku1.JustifyFull = True
        Me.lblGensanJigyoZeigaku1.Location = New System.Drawing.Point(36, 643)
        Me.lblGensanJigyoZeigaku1.Name = "lblGensanJigyoZeigaku1"
        Me.lblGensanJigyoZeigaku1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanJigyoZeigaku1.TabIndex = 148
        Me.lblGensanJigyoZeigaku1.Text = "納税充当金から支出した事業税等の金額"
        '
        'lblGensanNinyoGaku1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblGensanNinyoGaku1.Appearance = Appearance6
        Me.lblGensanNinyoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanNinyoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanNinyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanNinyoGaku1.JustifyFull = True
        Me.lblGensanNinyoGaku1.Location = New System.Drawing.Point(36, 615)
        Me.lblGensanNinyoGaku1.Name = "lblGensanNinyoGaku1"
        Me.lblGensanNinyoGaku1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanNinyoGaku1.TabIndex = 144
        Me.lblGensanNinyoGaku1.Text = "減 価 償 却 超 過 額 の 当  期 認 容 額"
        '
        'txtGensanNinyoGaku1
        '
        Me.txtGensanNinyoGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanNinyoGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanNinyoGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtGensanNinyoGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanNinyoGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanNinyoGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanNinyoGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGensanNinyoGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanNinyoGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGensanNinyoGaku1.Location = New System.Drawing.Point(354, 617)
        Me.txtGensanNinyoGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanNinyoGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanNinyoGaku1.Name = "txtGensanNinyoGaku1"
        Me.txtGensanNinyoGaku1.ReadOnly = True
        Me.txtGensanNinyoGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtGensanNinyoGaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanNinyoGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku1.TabIndex = 0
        Me.txtGensanNinyoGaku1.TabStop = False
        Me.txtGensanNinyoGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGensanNinyoGaku1.Value = Nothing
        '
        'lblGensanNinyoGaku2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblGensanNinyoGaku2.Appearance = Appearance7
        Me.lblGensanNinyoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanNinyoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanNinyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanNinyoGaku2.Location = New System.Drawing.Point(329, 617)
        Me.lblGensanNinyoGaku2.Name = "lblGensanNinyoGaku2"
        Me.lblGensanNinyoGaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanNinyoGaku2.TabIndex = 145
        Me.lblGensanNinyoGaku2.Text = "12"
        '
        'txtGensanNinyoGaku2
        '
        Me.txtGensanNinyoGaku2.BackColor = System.Drawing.Color.White
        Me.txtGensanNinyoGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanNinyoGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtGensanNinyoGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanNinyoGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanNinyoGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanNinyoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanNinyoGaku2.Location = New System.Drawing.Point(490, 617)
        Me.txtGensanNinyoGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanNinyoGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanNinyoGaku2.Name = "txtGensanNinyoGaku2"
        Me.txtGensanNinyoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtGensanNinyoGaku2.Size = New System.Drawing.Size(129, 20)
        Me.txtGensanNinyoGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku2.TabIndex = 7
        Me.txtGensanNinyoGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGensanNinyoGaku2.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.YokoNijyuu
        Me.JalnorexLine41.Location = New System.Drawing.Point(32, 641)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine41.TabIndex = 166
        Me.JalnorexLine41.TabStop = False
        '
        'lblKasanFutaiZeiOther
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKasanFutaiZeiOther.Appearance = Appearance8
        Me.lblKasanFutaiZeiOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFutaiZeiOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFutaiZeiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFutaiZeiOther.Location = New System.Drawing.Point(624, 166)
        Me.lblKasanFutaiZeiOther.Name = "lblKasanFutaiZeiOther"
        Me.lblKasanFutaiZeiOther.Size = New System.Drawing.Size(68, 20)
        Me.lblKasanFutaiZeiOther.TabIndex = 127
        Me.lblKasanFutaiZeiOther.Text = "そ の 他"
        '
        'lblKasanFusannyugakuOther
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKasanFusannyugakuOther.Appearance = Appearance9
        Me.lblKasanFusannyugakuOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFusannyugakuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFusannyugakuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFusannyugakuOther.Location = New System.Drawing.Point(624, 256)
        Me.lblKasanFusannyugakuOther.Name = "lblKasanFusannyugakuOther"
        Me.lblKasanFusannyugakuOther.Size = New System.Drawing.Size(68, 20)
        Me.lblKasanFusannyugakuOther.TabIndex = 131
        Me.lblKasanFusannyugakuOther.Text = "そ の 他"
        '
        'lblKasanShokeiAsterisk
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKasanShokeiAsterisk.Appearance = Appearance10
        Me.lblKasanShokeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShokeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShokeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShokeiAsterisk.Location = New System.Drawing.Point(628, 561)
        Me.lblKasanShokeiAsterisk.Name = "lblKasanShokeiAsterisk"
        Me.lblKasanShokeiAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblKasanShokeiAsterisk.TabIndex = 141
        Me.lblKasanShokeiAsterisk.Text = "外 ※"
        '
        'txtKasanFusannyugaku3
        '
        Me.txtKasanFusannyugaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFusannyugaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanFusannyugaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanFusannyugaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanFusannyugaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFusannyugaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanFusannyugaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFusannyugaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFusannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanFusannyugaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFusannyugaku3.Location = New System.Drawing.Point(697, 255)
        Me.txtKasanFusannyugaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanFusannyugaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanFusannyugaku3.Name = "txtKasanFusannyugaku3"
        Me.txtKasanFusannyugaku3.ReadOnly = True
        Me.txtKasanFusannyugaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanFusannyugaku3.Size = New System.Drawing.Size(116, 20)
        Me.txtKasanFusannyugaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFusannyugaku3.TabIndex = 0
        Me.txtKasanFusannyugaku3.TabStop = False
        Me.txtKasanFusannyugaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanFusannyugaku3.Value = Nothing
        '
        'txtKasanFutaiZei3
        '
        Me.txtKasanFutaiZei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFutaiZei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanFutaiZei3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanFutaiZei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanFutaiZei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFutaiZei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanFutaiZei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFutaiZei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFutaiZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanFutaiZei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFutaiZei3.Location = New System.Drawing.Point(697, 165)
        Me.txtKasanFutaiZei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanFutaiZei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanFutaiZei3.Name = "txtKasanFutaiZei3"
        Me.txtKasanFutaiZei3.ReadOnly = True
        Me.txtKasanFutaiZei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanFutaiZei3.Size = New System.Drawing.Size(116, 20)
        Me.txtKasanFutaiZei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFutaiZei3.TabIndex = 0
        Me.txtKasanFutaiZei3.TabStop = False
        Me.txtKasanFutaiZei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanFutaiZei3.Value = Nothing
        '
        'txtKasanShokei31
        '
        Me.txtKasanShokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei31.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanShokei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei31.Location = New System.Drawing.Point(699, 560)
        Me.txtKasanShokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei31.Name = "txtKasanShokei31"
        Me.txtKasanShokei31.ReadOnly = True
        Me.txtKasanShokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanShokei31.Size = New System.Drawing.Size(116, 20)
        Me.txtKasanShokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei31.TabIndex = 0
        Me.txtKasanShokei31.TabStop = False
        Me.txtKasanShokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei31.Value = Nothing
        '
        'txtKasanShokei32
        '
        Me.txtKasanShokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei32.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanShokei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei32.Location = New System.Drawing.Point(699, 584)
        Me.txtKasanShokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei32.Name = "txtKasanShokei32"
        Me.txtKasanShokei32.ReadOnly = True
        Me.txtKasanShokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanShokei32.Size = New System.Drawing.Size(116, 20)
        Me.txtKasanShokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei32.TabIndex = 0
        Me.txtKasanShokei32.TabStop = False
        Me.txtKasanShokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei32.Value = Nothing
        '
        'txtKasanShokyakuChokagaku1
        '
        Me.txtKasanShokyakuChokagaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokyakuChokagaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokyakuChokagaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanShokyakuChokagaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokyakuChokagaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokyakuChokagaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokyakuChokagaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasanShokyakuChokagaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokyakuChokagaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasanShokyakuChokagaku1.Location = New System.Drawing.Point(354, 195)
        Me.txtKasanShokyakuChokagaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokyakuChokagaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokyakuChokagaku1.Name = "txtKasanShokyakuChokagaku1"
        Me.txtKasanShokyakuChokagaku1.ReadOnly = True
        Me.txtKasanShokyakuChokagaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanShokyakuChokagaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokyakuChokagaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku1.TabIndex = 0
        Me.txtKasanShokyakuChokagaku1.TabStop = False
        Me.txtKasanShokyakuChokagaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokyakuChokagaku1.Value = Nothing
        '
        'txtKasanShokyakuChokagaku2
        '
        Me.txtKasanShokyakuChokagaku2.BackColor = System.Drawing.Color.White
        Me.txtKasanShokyakuChokagaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokyakuChokagaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanShokyakuChokagaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokyakuChokagaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokyakuChokagaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokyakuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasanShokyakuChokagaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokyakuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasanShokyakuChokagaku2.Location = New System.Drawing.Point(490, 195)
        Me.txtKasanShokyakuChokagaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokyakuChokagaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokyakuChokagaku2.Name = "txtKasanShokyakuChokagaku2"
        Me.txtKasanShokyakuChokagaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanShokyakuChokagaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokyakuChokagaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku2.TabIndex = 4
        Me.txtKasanShokyakuChokagaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokyakuChokagaku2.Value = Nothing
        '
        'txtKasanShokei2
        '
        Me.txtKasanShokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanShokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei2.Location = New System.Drawing.Point(490, 571)
        Me.txtKasanShokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei2.Name = "txtKasanShokei2"
        Me.txtKasanShokei2.ReadOnly = True
        Me.txtKasanShokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.IncrementValue, GrapeCity.Win.Input.KeyActions.Close, GrapeCity.Win.Input.KeyActions.CancelEdit})
        Me.txtKasanShokei2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei2.TabIndex = 0
        Me.txtKasanShokei2.TabStop = False
        Me.txtKasanShokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei2.Value = Nothing
        '
        'txtKasanShokei1
        '
        Me.txtKasanShokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKasanShokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
