Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKasanShichosonZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShichosonZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShichosonZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShichosonZei1.TabIndex = 15
        Me.txtKasanShichosonZei1.TabStop = False
        Me.txtKasanShichosonZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanShichosonZei1.Value = Nothing
        '
        'txtKasanShichosonZei2
        '
        Me.txtKasanShichosonZei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShichosonZei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShichosonZei2.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKasanShichosonZei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShichosonZei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShichosonZei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShichosonZei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShichosonZei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShichosonZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShichosonZei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShichosonZei2.Location = New System.Drawing.Point(491, 88)
        Me.txtKasanShichosonZei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShichosonZei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShichosonZei2.Name = "txtKasanShichosonZei2"
        Me.txtKasanShichosonZei2.ReadOnly = True
        Me.txtKasanShichosonZei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShichosonZei2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShichosonZei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShichosonZei2.TabIndex = 16
        Me.txtKasanShichosonZei2.TabStop = False
        Me.txtKasanShichosonZei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanShichosonZei2.Value = Nothing
        '
        'txtKasanFutaiZei1
        '
        Me.txtKasanFutaiZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFutaiZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanFutaiZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKasanFutaiZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanFutaiZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFutaiZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanFutaiZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFutaiZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFutaiZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanFutaiZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFutaiZei1.Location = New System.Drawing.Point(355, 144)
        Me.txtKasanFutaiZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanFutaiZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanFutaiZei1.Name = "txtKasanFutaiZei1"
        Me.txtKasanFutaiZei1.ReadOnly = True
        Me.txtKasanFutaiZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanFutaiZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanFutaiZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFutaiZei1.TabIndex = 21
        Me.txtKasanFutaiZei1.TabStop = False
        Me.txtKasanFutaiZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanFutaiZei1.Value = Nothing
        '
        'txtKasanNozeiJutoKin1
        '
        Me.txtKasanNozeiJutoKin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanNozeiJutoKin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanNozeiJutoKin1.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKasanNozeiJutoKin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanNozeiJutoKin1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanNozeiJutoKin1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanNozeiJutoKin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanNozeiJutoKin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanNozeiJutoKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanNozeiJutoKin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanNozeiJutoKin1.Location = New System.Drawing.Point(355, 116)
        Me.txtKasanNozeiJutoKin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanNozeiJutoKin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanNozeiJutoKin1.Name = "txtKasanNozeiJutoKin1"
        Me.txtKasanNozeiJutoKin1.ReadOnly = True
        Me.txtKasanNozeiJutoKin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanNozeiJutoKin1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanNozeiJutoKin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanNozeiJutoKin1.TabIndex = 19
        Me.txtKasanNozeiJutoKin1.TabStop = False
        Me.txtKasanNozeiJutoKin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanNozeiJutoKin1.Value = Nothing
        '
        'txtKasanNozeiJutoKin2
        '
        Me.txtKasanNozeiJutoKin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanNozeiJutoKin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanNozeiJutoKin2.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKasanNozeiJutoKin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanNozeiJutoKin2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanNozeiJutoKin2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanNozeiJutoKin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanNozeiJutoKin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanNozeiJutoKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanNozeiJutoKin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanNozeiJutoKin2.Location = New System.Drawing.Point(491, 116)
        Me.txtKasanNozeiJutoKin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanNozeiJutoKin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanNozeiJutoKin2.Name = "txtKasanNozeiJutoKin2"
        Me.txtKasanNozeiJutoKin2.ReadOnly = True
        Me.txtKasanNozeiJutoKin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanNozeiJutoKin2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanNozeiJutoKin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanNozeiJutoKin2.TabIndex = 20
        Me.txtKasanNozeiJutoKin2.TabStop = False
        Me.txtKasanNozeiJutoKin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanNozeiJutoKin2.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 568)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine26.TabIndex = 137
        Me.JalnorexLine26.TabStop = False
        Me.JalnorexLine26.Text = "\"
        '
        'lblKasanShichosonZei3
        '
        appearance126.TextHAlignAsString = "Center"
        appearance126.TextVAlignAsString = "Middle"
        Me.lblKasanShichosonZei3.Appearance = appearance126
        Me.lblKasanShichosonZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShichosonZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShichosonZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShichosonZei3.Location = New System.Drawing.Point(329, 88)
        Me.lblKasanShichosonZei3.Name = "lblKasanShichosonZei3"
        Me.lblKasanShichosonZei3.Size = New System.Drawing.Size(20, 22)
        Me.lblKasanShichosonZei3.TabIndex = 113
        Me.lblKasanShichosonZei3.Text = "3"
        '
        'lblKasanNozeiJutoKin2
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblKasanNozeiJutoKin2.Appearance = appearance22
        Me.lblKasanNozeiJutoKin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanNozeiJutoKin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanNozeiJutoKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanNozeiJutoKin2.Location = New System.Drawing.Point(329, 116)
        Me.lblKasanNozeiJutoKin2.Name = "lblKasanNozeiJutoKin2"
        Me.lblKasanNozeiJutoKin2.Size = New System.Drawing.Size(20, 22)
        Me.lblKasanNozeiJutoKin2.TabIndex = 115
        Me.lblKasanNozeiJutoKin2.Text = "4"
        '
        'lblKasanFutaiZei3
        '
        appearance92.TextHAlignAsString = "Center"
        appearance92.TextVAlignAsString = "Middle"
        Me.lblKasanFutaiZei3.Appearance = appearance92
        Me.lblKasanFutaiZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFutaiZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFutaiZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFutaiZei3.Location = New System.Drawing.Point(329, 144)
        Me.lblKasanFutaiZei3.Name = "lblKasanFutaiZei3"
        Me.lblKasanFutaiZei3.Size = New System.Drawing.Size(20, 22)
        Me.lblKasanFutaiZei3.TabIndex = 116
        Me.lblKasanFutaiZei3.Text = "5"
        '
        'lblKasanShokyakuChokagaku2
        '
        appearance225.TextHAlignAsString = "Center"
        appearance225.TextVAlignAsString = "Middle"
        Me.lblKasanShokyakuChokagaku2.Appearance = appearance225
        Me.lblKasanShokyakuChokagaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShokyakuChokagaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShokyakuChokagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShokyakuChokagaku2.Location = New System.Drawing.Point(329, 172)
        Me.lblKasanShokyakuChokagaku2.Name = "lblKasanShokyakuChokagaku2"
        Me.lblKasanShokyakuChokagaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblKasanShokyakuChokagaku2.TabIndex = 117
        Me.lblKasanShokyakuChokagaku2.Text = "6"
        '
        'lblKasanFusannyugaku2
        '
        appearance108.TextHAlignAsString = "Center"
        appearance108.TextVAlignAsString = "Middle"
        Me.lblKasanFusannyugaku2.Appearance = appearance108
        Me.lblKasanFusannyugaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFusannyugaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFusannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFusannyugaku2.Location = New System.Drawing.Point(329, 228)
        Me.lblKasanFusannyugaku2.Name = "lblKasanFusannyugaku2"
        Me.lblKasanFusannyugaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblKasanFusannyugaku2.TabIndex = 118
        Me.lblKasanFusannyugaku2.Text = "8"
        '
        'lblKasanShokei2
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblKasanShokei2.Appearance = appearance54
        Me.lblKasanShokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShokei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShokei2.Location = New System.Drawing.Point(328, 524)
        Me.lblKasanShokei2.Name = "lblKasanShokei2"
        Me.lblKasanShokei2.Size = New System.Drawing.Size(20, 42)
        Me.lblKasanShokei2.TabIndex = 135
        Me.lblKasanShokei2.Text = "11"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(32, 252)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine22.TabIndex = 111
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(32, 224)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine20.TabIndex = 108
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(32, 196)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine19.TabIndex = 104
        Me.JalnorexLine19.TabStop = False
        '
        'lblKasanNozeiJutoKin1
        '
        appearance127.TextVAlignAsString = "Middle"
        Me.lblKasanNozeiJutoKin1.Appearance = appearance127
        Me.lblKasanNozeiJutoKin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanNozeiJutoKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanNozeiJutoKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanNozeiJutoKin1.JustifyFull = True
        Me.lblKasanNozeiJutoKin1.Location = New System.Drawing.Point(36, 114)
        Me.lblKasanNozeiJutoKin1.Name = "lblKasanNozeiJutoKin1"
        Me.lblKasanNozeiJutoKin1.Size = New System.Drawing.Size(288, 26)
        Me.lblKasanNozeiJutoKin1.TabIndex = 103
        Me.lblKasanNozeiJutoKin1.Text = "損金経理をした納税充当金"
        '
        'lblKasanFutaiZei1
        '
        appearance128.TextVAlignAsString = "Middle"
        Me.lblKasanFutaiZei1.Appearance = appearance128
        Me.lblKasanFutaiZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFutaiZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFutaiZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFutaiZei1.JustifyFull = True
        Me.lblKasanFutaiZei1.Location = New System.Drawing.Point(36, 142)
        Me.lblKasanFutaiZei1.Name = "lblKasanFutaiZei1"
        Me.lblKasanFutaiZei1.Size = New System.Drawing.Size(288, 14)
        Me.lblKasanFutaiZei1.TabIndex = 105
        Me.lblKasanFutaiZei1.Text = "損金経理をした附帯税(利子税を除く。)、"
        '
        'lblKasanShokyakuChokagaku1
        '
        appearance129.TextVAlignAsString = "Middle"
        Me.lblKasanShokyakuChokagaku1.Appearance = appearance129
        Me.lblKasanShokyakuChokagaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShokyakuChokagaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShokyakuChokagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShokyakuChokagaku1.JustifyFull = True
        Me.lblKasanShokyakuChokagaku1.Location = New System.Drawing.Point(36, 170)
        Me.lblKasanShokyakuChokagaku1.Name = "lblKasanShokyakuChokagaku1"
        Me.lblKasanShokyakuChokagaku1.Size = New System.Drawing.Size(288, 26)
        Me.lblKasanShokyakuChokagaku1.TabIndex = 107
        Me.lblKasanShokyakuChokagaku1.Text = "減価償却の償却超過額"
        '
        'lblKasanFusannyugaku1
        '
        appearance130.TextVAlignAsString = "Middle"
        Me.lblKasanFusannyugaku1.Appearance = appearance130
        Me.lblKasanFusannyugaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFusannyugaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFusannyugaku1.JustifyFull = True
        Me.lblKasanFusannyugaku1.Location = New System.Drawing.Point(36, 226)
        Me.lblKasanFusannyugaku1.Name = "lblKasanFusannyugaku1"
        Me.lblKasanFusannyugaku1.Size = New System.Drawing.Size(288, 26)
        Me.lblKasanFusannyugaku1.TabIndex = 110
        Me.lblKasanFusannyugaku1.Text = "交 際 費 等 の 損 金 不 算 入 額"
        '
        'txtKasanHojinZei1
        '
        Me.txtKasanHojinZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanHojinZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanHojinZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKasanHojinZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanHojinZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanHojinZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanHojinZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanHojinZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanHojinZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanHojinZei1.Location = New System.Drawing.Point(355, 60)
        Me.txtKasanHojinZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanHojinZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanHojinZei1.Name = "txtKasanHojinZei1"
        Me.txtKasanHojinZei1.ReadOnly = True
        Me.txtKasanHojinZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanHojinZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanHojinZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanHojinZei1.TabIndex = 13
        Me.txtKasanHojinZei1.TabStop = False
        Me.txtKasanHojinZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanHojinZei1.Value = Nothing
        '
        'lblKasanHojinZei3
        '
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblKasanHojinZei3.Appearance = appearance56
        Me.lblKasanHojinZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanHojinZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanHojinZei3.Location = New System.Drawing.Point(329, 60)
        Me.lblKasanHojinZei3.Name = "lblKasanHojinZei3"
        Me.lblKasanHojinZei3.Size = New System.Drawing.Size(20, 22)
        Me.lblKasanHojinZei3.TabIndex = 112
        Me.lblKasanHojinZei3.Text = "2"
        '
        'txtKasanHojinZei2
        '
        Me.txtKasanHojinZei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanHojinZei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanHojinZei2.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKasanHojinZei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanHojinZei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanHojinZei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanHojinZei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanHojinZei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanHojinZei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanHojinZei2.Location = New System.Drawing.Point(491, 60)
        Me.txtKasanHojinZei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanHojinZei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanHojinZei2.Name = "txtKasanHojinZei2"
        Me.txtKasanHojinZei2.ReadOnly = True
        Me.txtKasanHojinZei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanHojinZei2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanHojinZei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanHojinZei2.TabIndex = 14
        Me.txtKasanHojinZei2.TabStop = False
        Me.txtKasanHojinZei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanHojinZei2.Value = Nothing
        '
        'lblTokiRiekiKessonOther
        '
        appearance131.TextHAlignAsString = "Center"
        appearance131.TextVAlignAsString = "Middle"
        Me.lblTokiRiekiKessonOther.Appearance = appearance131
        Me.lblTokiRiekiKessonOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiRiekiKessonOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiRiekiKessonOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRiekiKessonOther.Location = New System.Drawing.Point(624, 34)
        Me.lblTokiRiekiKessonOther.Name = "lblTokiRiekiKessonOther"
        Me.lblTokiRiekiKessonOther.Size = New System.Drawing.Size(68, 18)
        Me.lblTokiRiekiKessonOther.TabIndex = 90
        Me.lblTokiRiekiKessonOther.Text = "そ の 他"
        '
        'lblTokiRiekiKessonGaku2
        '
        appearance132.TextHAlignAsString = "Center"
        appearance132.TextVAlignAsString = "Middle"
        Me.lblTokiRiekiKessonGaku2.Appearance = appearance132
        Me.lblTokiRiekiKessonGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiRiekiKessonGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiRiekiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRiekiKessonGaku2.Location = New System.Drawing.Point(329, 20)
        Me.lblTokiRiekiKessonGaku2.Name = "lblTokiRiekiKessonGaku2"
        Me.lblTokiRiekiKessonGaku2.Size = New System.Drawing.Size(20, 20)
        Me.lblTokiRiekiKessonGaku2.TabIndex = 76
        Me.lblTokiRiekiKessonGaku2.Text = "1"
        '
        'lblTokiRiekiKessonGaku1
        '
        appearance190.TextVAlignAsString = "Middle"
        Me.lblTokiRiekiKessonGaku1.Appearance = appearance190
        Me.lblTokiRiekiKessonGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiRiekiKessonGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiRiekiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRiekiKessonGaku1.JustifyFull = True
        Me.lblTokiRiekiKessonGaku1.Location = New System.Drawing.Point(24, 20)
        Me.lblTokiRiekiKessonGaku1.Name = "lblTokiRiekiKessonGaku1"
        Me.lblTokiRiekiKessonGaku1.Size = New System.Drawing.Size(288, 20)
        Me.lblTokiRiekiKessonGaku1.TabIndex = 75
        Me.lblTokiRiekiKessonGaku1.Text = "当期利益又は当期欠損の額"
        '
        'lblTokiRiekiKessonHaito
        '
        appearance191.TextHAlignAsString = "Center"
        appearance191.TextVAlignAsString = "Middle"
        Me.lblTokiRiekiKessonHaito.Appearance = appearance191
        Me.lblTokiRiekiKessonHaito.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiRiekiKessonHaito.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiRiekiKessonHaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRiekiKessonHaito.Location = New System.Drawing.Point(624, 6)
        Me.lblTokiRiekiKessonHaito.Name = "lblTokiRiekiKessonHaito"
        Me.lblTokiRiekiKessonHaito.Size = New System.Drawing.Size(68, 18)
        Me.lblTokiRiekiKessonHaito.TabIndex = 82
        Me.lblTokiRiekiKessonHaito.Text = "配" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "当"
        '
        'txtTokiRiekiKessonOther
        '
        Me.txtTokiRiekiKessonOther.BackColor = System.Drawing.Color.White
        Me.txtTokiRiekiKessonOther.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRiekiKessonOther.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtTokiRiekiKessonOther.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiRiekiKessonOther.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiRiekiKessonOther.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonOther.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRiekiKessonOther.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonOther.Location = New System.Drawing.Point(697, 32)
        Me.txtTokiRiekiKessonOther.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRiekiKessonOther.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRiekiKessonOther.Name = "txtTokiRiekiKessonOther"
        Me.txtTokiRiekiKessonOther.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiRiekiKessonOther.Size = New System.Drawing.Size(116, 20)
        Me.txtTokiRiekiKessonOther.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonOther.TabIndex = 3
        Me.txtTokiRiekiKessonOther.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiRiekiKessonOther.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 55)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine18.TabIndex = 92
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    End Sub

End Class
