Partial Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.Size = New System.Drawing.Size(141, 1)
        Me.JalnorexLine26.TabIndex = 2494
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Regular
        Me.JalnorexLine29.Location = New System.Drawing.Point(470, 12)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine29.TabIndex = 2496
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Regular
        Me.JalnorexLine15.Location = New System.Drawing.Point(732, 45)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 51)
        Me.JalnorexLine15.TabIndex = 1646
        Me.JalnorexLine15.TabStop = False
        '
        'lblShomeiOshiin
        '
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblShomeiOshiin.Appearance = Appearance131
        Me.lblShomeiOshiin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShomeiOshiin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShomeiOshiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShomeiOshiin.JustifyFull = True
        Me.lblShomeiOshiin.Location = New System.Drawing.Point(512, 1354)
        Me.lblShomeiOshiin.Name = "lblShomeiOshiin"
        Me.lblShomeiOshiin.Size = New System.Drawing.Size(60, 13)
        Me.lblShomeiOshiin.TabIndex = 2482
        Me.lblShomeiOshiin.Text = "署名"
        '
        'txtShinkokuToDate
        '
        Me.txtShinkokuToDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuToDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuToDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuToDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuToDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtShinkokuToDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuToDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtShinkokuToDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtShinkokuToDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuToDate.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuToDate.Location = New System.Drawing.Point(696, 1173)
        Me.txtShinkokuToDate.Name = "txtShinkokuToDate"
        Me.txtShinkokuToDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShinkokuToDate.ReadOnly = True
        Me.txtShinkokuToDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShinkokuToDate.Size = New System.Drawing.Size(112, 20)
        Me.txtShinkokuToDate.TabIndex = 94
        Me.txtShinkokuToDate.TabStop = False
        Me.txtShinkokuToDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuToDate.Value = Nothing
        '
        'txtShinkokuFromDate
        '
        Me.txtShinkokuFromDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuFromDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuFromDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuFromDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuFromDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtShinkokuFromDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2015, 7, 9, 0, 0, 0, 0))
        Me.txtShinkokuFromDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtShinkokuFromDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtShinkokuFromDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuFromDate.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuFromDate.Location = New System.Drawing.Point(696, 1152)
        Me.txtShinkokuFromDate.Name = "txtShinkokuFromDate"
        Me.txtShinkokuFromDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShinkokuFromDate.ReadOnly = True
        Me.txtShinkokuFromDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShinkokuFromDate.Size = New System.Drawing.Size(112, 20)
        Me.txtShinkokuFromDate.TabIndex = 93
        Me.txtShinkokuFromDate.TabStop = False
        Me.txtShinkokuFromDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuFromDate.Value = Nothing
        '
        'txtZeiRitsu36
        '
        Me.txtZeiRitsu36.BackColor = System.Drawing.Color.White
        Me.txtZeiRitsu36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiRitsu36.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiRitsu36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiRitsu36.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeiRitsu36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtZeiRitsu36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiRitsu36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiRitsu36.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtZeiRitsu36.Location = New System.Drawing.Point(304, 894)
        Me.txtZeiRitsu36.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiRitsu36.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiRitsu36.Name = "txtZeiRitsu36"
        Me.txtZeiRitsu36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeiRitsu36.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiRitsu36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiRitsu36.TabIndex = 51
        Me.txtZeiRitsu36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiRitsu36.Value = Nothing
        '
        'txtZeiRitsu34
        '
        Me.txtZeiRitsu34.BackColor = System.Drawing.Color.White
        Me.txtZeiRitsu34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiRitsu34.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiRitsu34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiRitsu34.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeiRitsu34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtZeiRitsu34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiRitsu34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiRitsu34.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtZeiRitsu34.Location = New System.Drawing.Point(304, 838)
        Me.txtZeiRitsu34.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiRitsu34.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiRitsu34.Name = "txtZeiRitsu34"
        Me.txtZeiRitsu34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeiRitsu34.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiRitsu34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiRitsu34.TabIndex = 47
        Me.txtZeiRitsu34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiRitsu34.Value = Nothing
        '
        'txtZeiRitsu32
        '
        Me.txtZeiRitsu32.BackColor = System.Drawing.Color.White
        Me.txtZeiRitsu32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiRitsu32.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiRitsu32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiRitsu32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeiRitsu32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtZeiRitsu32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiRitsu32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiRitsu32.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtZeiRitsu32.Location = New System.Drawing.Point(304, 782)
        Me.txtZeiRitsu32.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiRitsu32.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiRitsu32.Name = "txtZeiRitsu32"
        Me.txtZeiRitsu32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeiRitsu32.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiRitsu32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiRitsu32.TabIndex = 43
        Me.txtZeiRitsu32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiRitsu32.Value = Nothing
        '
        'txtKingaku39
        '
        Me.txtKingaku39.BackColor = System.Drawing.Color.White
        Me.txtKingaku39.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku39.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku39.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku39.Location = New System.Drawing.Point(392, 1009)
        Me.txtKingaku39.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku39.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku39.Name = "txtKingaku39"
        Me.txtKingaku39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku39.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku39.TabIndex = 56
        Me.txtKingaku39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku39.Value = Nothing
        '
        'txtKingaku38
        '
        Me.txtKingaku38.BackColor = System.Drawing.Color.White
        Me.txtKingaku38.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku38.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku38.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku38.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku38.Location = New System.Drawing.Point(392, 979)
        Me.txtKingaku38.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku38.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku38.Name = "txtKingaku38"
        Me.txtKingaku38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku38.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku38.TabIndex = 55
        Me.txtKingaku38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku38.Value = Nothing
        '
        'txtKingaku13
        '
        Me.txtKingaku13.BackColor = System.Drawing.Color.White
        Me.txtKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13.Location = New System.Drawing.Point(712, 1004)
        Me.txtKingaku13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku13.Name = "txtKingaku13"
        Me.txtKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku13.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13.TabIndex = 88
        Me.txtKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku13.Value = Nothing
        '
        'txtZennenMeisaiForeignShotokuKojoGaku
        '
        Me.txtZennenMeisaiForeignShotokuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Location = New System.Drawing.Point(712, 917)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Name = "txtZennenMeisaiForeignShotokuKojoGaku"
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.TabIndex = 85
        Me.txtZennenMeisaiForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Value = Nothing
        '
        'txtKingaku11
        '
        Me.txtKingaku11.BackColor = System.Drawing.Color.White
        Me.txtKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11.Location = New System.Drawing.Point(712, 974)
        Me.txtKingaku11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku11.Name = "txtKingaku11"
        Me.txtKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku11.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11.TabIndex = 87
        Me.txtKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku11.Value = Nothing
        '
        'txtKingaku10
        '
        Me.txtKingaku10.BackColor = System.Drawing.Color.White
        Me.txtKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.Location = New System.Drawing.Point(712, 946)
        Me.txtKingaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku10.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.TabIndex = 86
        Me.txtKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku10.Value = Nothing
        '
        'txtKingaku09
        '
        Me.txtKingaku09.BackColor = System.Drawing.Color.White
        Me.txtKingaku09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku09.Location = New System.Drawing.Point(712, 837)
        Me.txtKingaku09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku09.Name = "txtKingaku09"
        Me.txtKingaku09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku09.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku09.TabIndex = 83
        Me.txtKingaku09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku09.Value = Nothing
        '
        'txtKingaku08b
        '
        Me.txtKingaku08b.BackColor = System.Drawing.Color.White
        Me.txtKingaku08b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku08b.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku08b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku08b.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku08b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku08b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku08b.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku08b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku08b.Location = New System.Drawing.Point(712, 808)
        Me.txtKingaku08b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku08b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku08b.Name = "txtKingaku08b"
        Me.txtKingaku08b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku08b.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku08b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku08b.TabIndex = 82
        Me.txtKingaku08b.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku08b.Value = Nothing
        '
        'txtKingaku08a
        '
        Me.txtKingaku08a.BackColor = System.Drawing.Color.White
        Me.txtKingaku08a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku08a.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku08a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku08a.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku08a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku08a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku08a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku08a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku08a.Location = New System.Drawing.Point(712, 784)
        Me.txtKingaku08a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku08a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku08a.Name = "txtKingaku08a"
        Me.txtKingaku08a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku08a.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku08a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku08a.TabIndex = 81
        Me.txtKingaku08a.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku08a.Value = Nothing
        '
        'txtKintoMotoKingaku
        '
        Me.txtKintoMotoKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoMotoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoMotoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKintoMotoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintoMotoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoMotoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintoMotoKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintoMotoKingaku.Location = New System.Drawing.Point(536, 644)
    End Sub

End Class
