Option Strict Off
Option Explicit On

Partial Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtGokei2
        '
        Me.txtGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei2.Size = New System.Drawing.Size(128, 20)
        Me.txtGokei2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei2.TabIndex = 53
        Me.txtGokei2.TabStop = False
        Me.txtGokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei2.Value = Nothing
        '
        'txtGokei1
        '
        Me.txtGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtGokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei1.Location = New System.Drawing.Point(355, 1488)
        Me.txtGokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei1.Name = "txtGokei1"
        Me.txtGokei1.ReadOnly = True
        Me.txtGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei1.Size = New System.Drawing.Size(128, 20)
        Me.txtGokei1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei1.TabIndex = 52
        Me.txtGokei1.TabStop = False
        Me.txtGokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei1.Value = Nothing
        '
        'lblGokeiAsterisk
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblGokeiAsterisk.Appearance = Appearance1
        Me.lblGokeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGokeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGokeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokeiAsterisk.Location = New System.Drawing.Point(625, 1476)
        Me.lblGokeiAsterisk.Name = "lblGokeiAsterisk"
        Me.lblGokeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblGokeiAsterisk.TabIndex = 196
        Me.lblGokeiAsterisk.Text = "外　※"
        '
        'lblGokei2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblGokei2.Appearance = Appearance2
        Me.lblGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGokei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei2.Location = New System.Drawing.Point(328, 1478)
        Me.lblGokei2.Name = "lblGokei2"
        Me.lblGokei2.Size = New System.Drawing.Size(20, 42)
        Me.lblGokei2.TabIndex = 195
        Me.lblGokei2.Text = "34"
        '
        'lblGokei1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblGokei1.Appearance = Appearance3
        Me.lblGokei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGokei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei1.Location = New System.Drawing.Point(3, 1475)
        Me.lblGokei1.Name = "lblGokei1"
        Me.lblGokei1.Size = New System.Drawing.Size(316, 46)
        Me.lblGokei1.TabIndex = 194
        Me.lblGokei1.Text = "合　　　　　　　　　　　　　計"
        '
        'txtGaikokuHojinZei1
        '
        Me.txtGaikokuHojinZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikokuHojinZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaikokuHojinZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtGaikokuHojinZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGaikokuHojinZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikokuHojinZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGaikokuHojinZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGaikokuHojinZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikokuHojinZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGaikokuHojinZei1.Location = New System.Drawing.Point(355, 1370)
        Me.txtGaikokuHojinZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGaikokuHojinZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGaikokuHojinZei1.Name = "txtGaikokuHojinZei1"
        Me.txtGaikokuHojinZei1.ReadOnly = True
        Me.txtGaikokuHojinZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGaikokuHojinZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtGaikokuHojinZei1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei1.TabIndex = 51
        Me.txtGaikokuHojinZei1.TabStop = False
        Me.txtGaikokuHojinZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaikokuHojinZei1.Value = Nothing
        '
        'txtKojoShotokuZei1
        '
        Me.txtKojoShotokuZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtKojoShotokuZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoShotokuZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuZei1.Location = New System.Drawing.Point(355, 1332)
        Me.txtKojoShotokuZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuZei1.Name = "txtKojoShotokuZei1"
        Me.txtKojoShotokuZei1.ReadOnly = True
        Me.txtKojoShotokuZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKojoShotokuZei1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuZei1.TabIndex = 49
        Me.txtKojoShotokuZei1.TabStop = False
        Me.txtKojoShotokuZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoShotokuZei1.Value = Nothing
        '
        'txtKifuFusannyugaku1
        '
        Me.txtKifuFusannyugaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKifuFusannyugaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKifuFusannyugaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtKifuFusannyugaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKifuFusannyugaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKifuFusannyugaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKifuFusannyugaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKifuFusannyugaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKifuFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKifuFusannyugaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKifuFusannyugaku1.Location = New System.Drawing.Point(355, 1295)
        Me.txtKifuFusannyugaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKifuFusannyugaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKifuFusannyugaku1.Name = "txtKifuFusannyugaku1"
        Me.txtKifuFusannyugaku1.ReadOnly = True
        Me.txtKifuFusannyugaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKifuFusannyugaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtKifuFusannyugaku1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKifuFusannyugaku1.TabIndex = 47
        Me.txtKifuFusannyugaku1.TabStop = False
        Me.txtKifuFusannyugaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKifuFusannyugaku1.Value = Nothing
        '
        'lblGaikokuHojinZeiOther
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZeiOther.Appearance = Appearance5
        Me.lblGaikokuHojinZeiOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZeiOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZeiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZeiOther.Location = New System.Drawing.Point(625, 1371)
        Me.lblGaikokuHojinZeiOther.Name = "lblGaikokuHojinZeiOther"
        Me.lblGaikokuHojinZeiOther.Size = New System.Drawing.Size(68, 18)
        Me.lblGaikokuHojinZeiOther.TabIndex = 192
        Me.lblGaikokuHojinZeiOther.Text = "そ の 他"
        '
        'lblKojoShotokuZeiOther
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZeiOther.Appearance = Appearance6
        Me.lblKojoShotokuZeiOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZeiOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZeiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZeiOther.Location = New System.Drawing.Point(625, 1333)
        Me.lblKojoShotokuZeiOther.Name = "lblKojoShotokuZeiOther"
        Me.lblKojoShotokuZeiOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKojoShotokuZeiOther.TabIndex = 186
        Me.lblKojoShotokuZeiOther.Text = "そ の 他"
        '
        'lblKifuFusannyugakuOther
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKifuFusannyugakuOther.Appearance = Appearance7
        Me.lblKifuFusannyugakuOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKifuFusannyugakuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKifuFusannyugakuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKifuFusannyugakuOther.Location = New System.Drawing.Point(625, 1295)
        Me.lblKifuFusannyugakuOther.Name = "lblKifuFusannyugakuOther"
        Me.lblKifuFusannyugakuOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKifuFusannyugakuOther.TabIndex = 180
        Me.lblKifuFusannyugakuOther.Text = "そ の 他"
        '
        'lblGaikokuHojinZei3
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZei3.Appearance = Appearance8
        Me.lblGaikokuHojinZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZei3.Location = New System.Drawing.Point(329, 1369)
        Me.lblGaikokuHojinZei3.Name = "lblGaikokuHojinZei3"
        Me.lblGaikokuHojinZei3.Size = New System.Drawing.Size(20, 22)
        Me.lblGaikokuHojinZei3.TabIndex = 190
        Me.lblGaikokuHojinZei3.Text = "30"
        '
        'lblKojoShotokuZei5
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZei5.Appearance = Appearance9
        Me.lblKojoShotokuZei5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZei5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZei5.Location = New System.Drawing.Point(329, 1326)
        Me.lblKojoShotokuZei5.Name = "lblKojoShotokuZei5"
        Me.lblKojoShotokuZei5.Size = New System.Drawing.Size(20, 32)
        Me.lblKojoShotokuZei5.TabIndex = 184
        Me.lblKojoShotokuZei5.Text = "29"
        '
        'lblKifuFusannyugaku3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKifuFusannyugaku3.Appearance = Appearance10
        Me.lblKifuFusannyugaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKifuFusannyugaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKifuFusannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKifuFusannyugaku3.Location = New System.Drawing.Point(329, 1293)
        Me.lblKifuFusannyugaku3.Name = "lblKifuFusannyugaku3"
        Me.lblKifuFusannyugaku3.Size = New System.Drawing.Size(20, 22)
        Me.lblKifuFusannyugaku3.TabIndex = 178
        Me.lblKifuFusannyugaku3.Text = "27"
        '
        'lblGaikokuHojinZei1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZei1.Appearance = Appearance11
        Me.lblGaikokuHojinZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZei1.JustifyFull = True
        Me.lblGaikokuHojinZei1.Location = New System.Drawing.Point(10, 1373)
        Me.lblGaikokuHojinZei1.Name = "lblGaikokuHojinZei1"
        Me.lblGaikokuHojinZei1.Size = New System.Drawing.Size(316, 12)
        Me.lblGaikokuHojinZei1.TabIndex = 188
        Me.lblGaikokuHojinZei1.Text = "税額控除の対象となる外国法人税の額"
        '
        'lblKifuFusannyugaku1
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKifuFusannyugaku1.Appearance = Appearance12
        Me.lblKifuFusannyugaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKifuFusannyugaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKifuFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKifuFusannyugaku1.JustifyFull = True
        Me.lblKifuFusannyugaku1.Location = New System.Drawing.Point(10, 1296)
        Me.lblKifuFusannyugaku1.Name = "lblKifuFusannyugaku1"
        Me.lblKifuFusannyugaku1.Size = New System.Drawing.Size(316, 15)
        Me.lblKifuFusannyugaku1.TabIndex = 176
        Me.lblKifuFusannyugaku1.Text = "寄附金の損金不算入額"
        '
        'lblKariKeiAsterisk
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKariKeiAsterisk.Appearance = Appearance13
        Me.lblKariKeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariKeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariKeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKeiAsterisk.Location = New System.Drawing.Point(624, 1132)
        Me.lblKariKeiAsterisk.Name = "lblKariKeiAsterisk"
        Me.lblKariKeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblKariKeiAsterisk.TabIndex = 174
        Me.lblKariKeiAsterisk.Text = "外　※"
        '
        'txtKariKei31
        '
        Me.txtKariKei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei31.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtKariKei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei31.Location = New System.Drawing.Point(697, 1133)
        Me.txtKariKei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei31.Name = "txtKariKei31"
        Me.txtKariKei31.ReadOnly = True
        Me.txtKariKei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei31.Size = New System.Drawing.Size(116, 20)
        Me.txtKariKei31.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei31.TabIndex = 45
        Me.txtKariKei31.TabStop = False
        Me.txtKariKei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariKei31.Value = Nothing
        '
        'txtKariKei32
        '
        Me.txtKariKei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei32.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtKariKei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei32.Location = New System.Drawing.Point(697, 1155)
        Me.txtKariKei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei32.Name = "txtKariKei32"
        Me.txtKariKei32.ReadOnly = True
        Me.txtKariKei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei32.Size = New System.Drawing.Size(116, 20)
        Me.txtKariKei32.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei32.TabIndex = 46
        Me.txtKariKei32.TabStop = False
        Me.txtKariKei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariKei32.Value = Nothing
        '
        'txtKariKei2
        '
        Me.txtKariKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei2.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtKariKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei2.Location = New System.Drawing.Point(491, 1144)
        Me.txtKariKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei2.Name = "txtKariKei2"
        Me.txtKariKei2.ReadOnly = True
        Me.txtKariKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei2.Size = New System.Drawing.Size(128, 20)
        Me.txtKariKei2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei2.TabIndex = 44
        Me.txtKariKei2.TabStop = False
        Me.txtKariKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariKei2.Value = Nothing
        '
        'txtKariKei1
        '
        Me.txtKariKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei1.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtKariKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei1.Location = New System.Drawing.Point(355, 1144)
        Me.txtKariKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei1.Name = "txtKariKei1"
        Me.txtKariKei1.ReadOnly = True
        Me.txtKariKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKariKei1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei1.TabIndex = 43
        Me.txtKariKei1.TabStop = False
        Me.txtKariKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariKei1.Value = Nothing
        '
        'lblKariKei2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKariKei2.Appearance = Appearance14
        Me.lblKariKei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariKei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKei2.Location = New System.Drawing.Point(328, 1133)
        Me.lblKariKei2.Name = "lblKariKei2"
        Me.lblKariKei2.Size = New System.Drawing.Size(20, 42)
        Me.lblKariKei2.TabIndex = 173
        Me.lblKariKei2.Text = "23"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(2, 1285)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine62.TabIndex = 175
        Me.JalnorexLine62.TabStop = False
        '
        'lblKariKei1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKariKei1.Appearance = Appearance15
        Me.lblKariKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKei1.Location = New System.Drawing.Point(7, 1132)
        Me.lblKariKei1.Name = "lblKariKei1"
        Me.lblKariKei1.Size = New System.Drawing.Size(316, 46)
        Me.lblKariKei1.TabIndex = 172
        Me.lblKariKei1.Text = "仮　　　　　　　　　　　　　計"
        '
        'txtGensanKagonoKanpuKin2
        '
        Me.txtGensanKagonoKanpuKin2.BackColor = System.Drawing.Color.White
        Me.txtGensanKagonoKanpuKin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanKagonoKanpuKin2.ClearAction = GrapeCity.Win.Input.ClearAction.ControlNumber
        Me.txtGensanKagonoKanpuKin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanKagonoKanpuKin2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtGensanKagonoKanpuKin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanKagonoKanpuKin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)

    End Sub

End Class
