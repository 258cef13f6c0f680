Partial Class frmHtsB06x24
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtDai2TekiyoZeigakuKojoGendoGaku2
        '
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.ReadOnly = True
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.TabIndex = 34
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.TabStop = False
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Value = Nothing
        '
        'txtDai2KuruminEruboshiRate
        '
        Me.txtDai2KuruminEruboshiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2KuruminEruboshiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2KuruminEruboshiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai2KuruminEruboshiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2KuruminEruboshiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai2KuruminEruboshiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2KuruminEruboshiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai2KuruminEruboshiRate.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai2KuruminEruboshiRate.Location = New System.Drawing.Point(277, 414)
        Me.txtDai2KuruminEruboshiRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai2KuruminEruboshiRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai2KuruminEruboshiRate.Name = "txtDai2KuruminEruboshiRate"
        Me.txtDai2KuruminEruboshiRate.ReadOnly = True
        Me.txtDai2KuruminEruboshiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai2KuruminEruboshiRate.Size = New System.Drawing.Size(126, 20)
        Me.txtDai2KuruminEruboshiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2KuruminEruboshiRate.TabIndex = 33
        Me.txtDai2KuruminEruboshiRate.TabStop = False
        Me.txtDai2KuruminEruboshiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai2KuruminEruboshiRate.Value = Nothing
        '
        'txtDai2TekiyoKyoikuKunrenhiZokaRateOver2
        '
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Location = New System.Drawing.Point(277, 345)
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Name = "txtDai2TekiyoKyoikuKunrenhiZokaRateOver2"
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.ReadOnly = True
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.TabIndex = 31
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.TabStop = False
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2.Value = Nothing
        '
        'txtDai2TekiyoKeizokuKyuyoZokaRateOver2
        '
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Location = New System.Drawing.Point(277, 281)
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Name = "txtDai2TekiyoKeizokuKyuyoZokaRateOver2"
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.ReadOnly = True
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.TabIndex = 30
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.TabStop = False
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2.Value = Nothing
        '
        'txtDai1TekiyoZeigakuKojoGendoGaku2
        '
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Location = New System.Drawing.Point(277, 217)
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, Integer.MinValue})
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Name = "txtDai1TekiyoZeigakuKojoGendoGaku2"
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.ReadOnly = True
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.TabIndex = 28
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.TabStop = False
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai1TekiyoZeigakuKojoGendoGaku2.Value = Nothing
        '
        'txtDai1KuruminEruboshiRate
        '
        Me.txtDai1KuruminEruboshiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1KuruminEruboshiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1KuruminEruboshiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai1KuruminEruboshiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1KuruminEruboshiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai1KuruminEruboshiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1KuruminEruboshiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai1KuruminEruboshiRate.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai1KuruminEruboshiRate.Location = New System.Drawing.Point(277, 153)
        Me.txtDai1KuruminEruboshiRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai1KuruminEruboshiRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai1KuruminEruboshiRate.Name = "txtDai1KuruminEruboshiRate"
        Me.txtDai1KuruminEruboshiRate.ReadOnly = True
        Me.txtDai1KuruminEruboshiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai1KuruminEruboshiRate.Size = New System.Drawing.Size(126, 20)
        Me.txtDai1KuruminEruboshiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1KuruminEruboshiRate.TabIndex = 27
        Me.txtDai1KuruminEruboshiRate.TabStop = False
        Me.txtDai1KuruminEruboshiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai1KuruminEruboshiRate.Value = Nothing
        '
        'txtDai1TekiyoKyoikuKunrenhiZokaRateOver2
        '
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Location = New System.Drawing.Point(277, 88)
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Name = "txtDai1TekiyoKyoikuKunrenhiZokaRateOver2"
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.ReadOnly = True
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.TabIndex = 25
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.TabStop = False
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2.Value = Nothing
        '
        'txtDai1TekiyoKeizokuKyuyoZokaRateOver2
        '
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Location = New System.Drawing.Point(277, 23)
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Name = "txtDai1TekiyoKeizokuKyuyoZokaRateOver2"
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.ReadOnly = True
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.TabIndex = 24
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.TabStop = False
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2.Value = Nothing
        '
        'chkDai3KuruminEruboshiRateGaitoKbn
        '
        Me.chkDai3KuruminEruboshiRateGaitoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkDai3KuruminEruboshiRateGaitoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkDai3KuruminEruboshiRateGaitoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkDai3KuruminEruboshiRateGaitoKbn.Location = New System.Drawing.Point(274, 661)
        Me.chkDai3KuruminEruboshiRateGaitoKbn.Name = "chkDai3KuruminEruboshiRateGaitoKbn"
        Me.chkDai3KuruminEruboshiRateGaitoKbn.Size = New System.Drawing.Size(75, 16)
        Me.chkDai3KuruminEruboshiRateGaitoKbn.TabIndex = 38
        Me.chkDai3KuruminEruboshiRateGaitoKbn.Text = "該当する"
        '
        'chkDai2KuruminEruboshiRateGaitoKbn
        '
        Me.chkDai2KuruminEruboshiRateGaitoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkDai2KuruminEruboshiRateGaitoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkDai2KuruminEruboshiRateGaitoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkDai2KuruminEruboshiRateGaitoKbn.Location = New System.Drawing.Point(274, 391)
        Me.chkDai2KuruminEruboshiRateGaitoKbn.Name = "chkDai2KuruminEruboshiRateGaitoKbn"
        Me.chkDai2KuruminEruboshiRateGaitoKbn.Size = New System.Drawing.Size(75, 16)
        Me.chkDai2KuruminEruboshiRateGaitoKbn.TabIndex = 32
        Me.chkDai2KuruminEruboshiRateGaitoKbn.Text = "該当する"
        '
        'optTekiyoKbn22
        '
        Me.optTekiyoKbn22.Location = New System.Drawing.Point(46, 532)
        Me.optTekiyoKbn22.Name = "optTekiyoKbn22"
        Me.optTekiyoKbn22.Size = New System.Drawing.Size(92, 20)
        Me.optTekiyoKbn22.TabIndex = 35
        Me.optTekiyoKbn22.Text = "第3項適用"
        '
        'chkDai1KuruminEruboshiRateGaitoKbn
        '
        Me.chkDai1KuruminEruboshiRateGaitoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkDai1KuruminEruboshiRateGaitoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkDai1KuruminEruboshiRateGaitoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkDai1KuruminEruboshiRateGaitoKbn.Location = New System.Drawing.Point(274, 133)
        Me.chkDai1KuruminEruboshiRateGaitoKbn.Name = "chkDai1KuruminEruboshiRateGaitoKbn"
        Me.chkDai1KuruminEruboshiRateGaitoKbn.Size = New System.Drawing.Size(75, 16)
        Me.chkDai1KuruminEruboshiRateGaitoKbn.TabIndex = 26
        Me.chkDai1KuruminEruboshiRateGaitoKbn.Text = "該当する"
        '
        'optTekiyoKbn20
        '
        Me.optTekiyoKbn20.Location = New System.Drawing.Point(46, 2)
        Me.optTekiyoKbn20.Name = "optTekiyoKbn20"
        Me.optTekiyoKbn20.Size = New System.Drawing.Size(104, 20)
        Me.optTekiyoKbn20.TabIndex = 23
        Me.optTekiyoKbn20.Text = "第1項適用"
        '
        'optTekiyoKbn21
        '
        Me.optTekiyoKbn21.Location = New System.Drawing.Point(46, 262)
        Me.optTekiyoKbn21.Name = "optTekiyoKbn21"
        Me.optTekiyoKbn21.Size = New System.Drawing.Size(92, 20)
        Me.optTekiyoKbn21.TabIndex = 29
        Me.optTekiyoKbn21.Text = "第2項適用"
        '
        'lblHojinTokizeiKojoKanogakuResult3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblHojinTokizeiKojoKanogakuResult3.Appearance = Appearance1
        Me.lblHojinTokizeiKojoKanogakuResult3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokizeiKojoKanogakuResult3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogakuResult3.Location = New System.Drawing.Point(4, 972)
        Me.lblHojinTokizeiKojoKanogakuResult3.Name = "lblHojinTokizeiKojoKanogakuResult3"
        Me.lblHojinTokizeiKojoKanogakuResult3.Size = New System.Drawing.Size(240, 14)
        Me.lblHojinTokizeiKojoKanogakuResult3.TabIndex = 2341
        Me.lblHojinTokizeiKojoKanogakuResult3.Text = "(36)のうち少ない金額)"
        '
        'lblDai1TekiyoKyoikuKunrenhiZokaRateOver23
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.Appearance = Appearance2
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.Location = New System.Drawing.Point(47, 110)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.Name = "lblDai1TekiyoKyoikuKunrenhiZokaRateOver23"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.Size = New System.Drawing.Size(194, 25)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.TabIndex = 2226
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver23.Text = "0.05"
        '
        'lblDai3TekiyoKyoikuKunrenhiZokaRateOver23
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.Appearance = Appearance3
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.Location = New System.Drawing.Point(47, 638)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.Name = "lblDai3TekiyoKyoikuKunrenhiZokaRateOver23"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.Size = New System.Drawing.Size(194, 25)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.TabIndex = 2302
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver23.Text = "0.1"
        '
        'lblTokiZeigakuKojoGaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTokiZeigakuKojoGaku2.Appearance = Appearance4
        Me.lblTokiZeigakuKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiZeigakuKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKojoGaku2.Location = New System.Drawing.Point(44, 1055)
        Me.lblTokiZeigakuKojoGaku2.Name = "lblTokiZeigakuKojoGaku2"
        Me.lblTokiZeigakuKojoGaku2.Size = New System.Drawing.Size(155, 20)
        Me.lblTokiZeigakuKojoGaku2.TabIndex = 2340
        Me.lblTokiZeigakuKojoGaku2.Text = "(37)－(38)"
        '
        'lblTokiZeigakuKojoGaku1
        '
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblTokiZeigakuKojoGaku1.Appearance = Appearance5
        Me.lblTokiZeigakuKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiZeigakuKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKojoGaku1.JustifyFull = True
        Me.lblTokiZeigakuKojoGaku1.JustifyPaddingLeft = 1
        Me.lblTokiZeigakuKojoGaku1.JustifyPaddingRight = 1
        Me.lblTokiZeigakuKojoGaku1.Location = New System.Drawing.Point(4, 1035)
        Me.lblTokiZeigakuKojoGaku1.Name = "lblTokiZeigakuKojoGaku1"
        Me.lblTokiZeigakuKojoGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblTokiZeigakuKojoGaku1.TabIndex = 2339
        Me.lblTokiZeigakuKojoGaku1.Text = "当期税額控除額"
        '
        'txtTokiZeigakuKojoGaku
        '
        Me.txtTokiZeigakuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZeigakuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtTokiZeigakuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZeigakuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKojoGaku.Location = New System.Drawing.Point(277, 1045)
        Me.txtTokiZeigakuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZeigakuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, Integer.MinValue})
        Me.txtTokiZeigakuKojoGaku.Name = "txtTokiZeigakuKojoGaku"
        Me.txtTokiZeigakuKojoGaku.ReadOnly = True
        Me.txtTokiZeigakuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiZeigakuKojoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokiZeigakuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKojoGaku.TabIndex = 45
        Me.txtTokiZeigakuKojoGaku.TabStop = False
        Me.txtTokiZeigakuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiZeigakuKojoGaku.Value = Nothing
        '
        'lblTokiZeigakuKojoGakuNo
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTokiZeigakuKojoGakuNo.Appearance = Appearance6
        Me.lblTokiZeigakuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKojoGakuNo.Location = New System.Drawing.Point(250, 1035)
        Me.lblTokiZeigakuKojoGakuNo.Name = "lblTokiZeigakuKojoGakuNo"
        Me.lblTokiZeigakuKojoGakuNo.Size = New System.Drawing.Size(20, 40)
        Me.lblTokiZeigakuKojoGakuNo.TabIndex = 2338
        Me.lblTokiZeigakuKojoGakuNo.Text = "39"
        '
        'lblZenkiTokiKurikoshiZeigakuKojoGaku2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.Appearance = Appearance7
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.JustifyPaddingLeft = 1
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.JustifyPaddingRight = 1
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.Location = New System.Drawing.Point(32, 1335)
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.Name = "lblZenkiTokiKurikoshiZeigakuKojoGaku2"
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.TabIndex = 2336
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku2.Text = "(42)－(43)"
        '
        'lblZenkiTokiKurikoshiZeigakuKojoGaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.Appearance = Appearance8
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.JustifyFull = True
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.JustifyPaddingLeft = 1
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.JustifyPaddingRight = 1
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.Location = New System.Drawing.Point(32, 1316)
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.Name = "lblZenkiTokiKurikoshiZeigakuKojoGaku1"
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.TabIndex = 2335
        Me.lblZenkiTokiKurikoshiZeigakuKojoGaku1.Text = "当期繰越税額控除額"
        '
        'lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.Appearance = Appearance9
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

#End Region

End Class
