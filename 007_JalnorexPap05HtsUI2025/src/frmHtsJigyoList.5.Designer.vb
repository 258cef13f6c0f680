Option Explicit On

Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtGokei3_2
        '
        Me.txtGokei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei3_2.Size = New System.Drawing.Size(111, 17)
        Me.txtGokei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_2.TabIndex = 1980
        Me.txtGokei3_2.TabStop = False
        Me.txtGokei3_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei3_2.Value = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine48.Location = New System.Drawing.Point(360, 20)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine48.TabIndex = 1979
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(2, 40)
        Me.JalnorexLine37.TabIndex = 1978
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 40)
        Me.JalnorexLine36.TabIndex = 1939
        Me.JalnorexLine36.TabStop = False
        '
        'txtGokei6
        '
        Me.txtGokei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei6.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtGokei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei6.Location = New System.Drawing.Point(710, 11)
        Me.txtGokei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei6.Name = "txtGokei6"
        Me.txtGokei6.ReadOnly = True
        Me.txtGokei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei6.Size = New System.Drawing.Size(112, 21)
        Me.txtGokei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei6.TabIndex = 1938
        Me.txtGokei6.TabStop = False
        Me.txtGokei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei6.Value = Nothing
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(707, 1)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine35.TabIndex = 1937
        Me.JalnorexLine35.TabStop = False
        '
        'txtGokei5_1
        '
        Me.txtGokei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtGokei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei5_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei5_1.Location = New System.Drawing.Point(594, 2)
        Me.txtGokei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei5_1.Name = "txtGokei5_1"
        Me.txtGokei5_1.ReadOnly = True
        Me.txtGokei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei5_1.Size = New System.Drawing.Size(111, 17)
        Me.txtGokei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei5_1.TabIndex = 1936
        Me.txtGokei5_1.TabStop = False
        Me.txtGokei5_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei5_1.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(591, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine34.TabIndex = 1935
        Me.JalnorexLine34.TabStop = False
        '
        'txtGokei4
        '
        Me.txtGokei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei4.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtGokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei4.Location = New System.Drawing.Point(478, 11)
        Me.txtGokei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei4.Name = "txtGokei4"
        Me.txtGokei4.ReadOnly = True
        Me.txtGokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei4.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei4.TabIndex = 1934
        Me.txtGokei4.TabStop = False
        Me.txtGokei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei4.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(475, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine33.TabIndex = 1933
        Me.JalnorexLine33.TabStop = False
        '
        'txtGokei3_1
        '
        Me.txtGokei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtGokei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei3_1.Location = New System.Drawing.Point(362, 2)
        Me.txtGokei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei3_1.Name = "txtGokei3_1"
        Me.txtGokei3_1.ReadOnly = True
        Me.txtGokei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei3_1.Size = New System.Drawing.Size(111, 17)
        Me.txtGokei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_1.TabIndex = 1932
        Me.txtGokei3_1.TabStop = False
        Me.txtGokei3_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei3_1.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(359, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine32.TabIndex = 1931
        Me.JalnorexLine32.TabStop = False
        '
        'txtGokei2
        '
        Me.txtGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei2.Location = New System.Drawing.Point(246, 11)
        Me.txtGokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei2.Name = "txtGokei2"
        Me.txtGokei2.ReadOnly = True
        Me.txtGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei2.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei2.TabIndex = 1930
        Me.txtGokei2.TabStop = False
        Me.txtGokei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei2.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(243, 1)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine31.TabIndex = 1929
        Me.JalnorexLine31.TabStop = False
        '
        'lblGokei
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = Appearance1
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.JustifyFull = True
        Me.lblGokei.JustifyPaddingLeft = 20
        Me.lblGokei.JustifyPaddingRight = 20
        Me.lblGokei.Location = New System.Drawing.Point(2, 1)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(125, 39)
        Me.lblGokei.TabIndex = 1917
        Me.lblGokei.Text = "合計"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(127, 1)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine30.TabIndex = 1928
        Me.JalnorexLine30.TabStop = False
        '
        'txtGokei1
        '
        Me.txtGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei1.Location = New System.Drawing.Point(130, 11)
        Me.txtGokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei1.Name = "txtGokei1"
        Me.txtGokei1.ReadOnly = True
        Me.txtGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtGokei1.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokei1.TabIndex = 116
        Me.txtGokei1.TabStop = False
        Me.txtGokei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei1.Value = Nothing
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblRaikiYoteiNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblSashihikiNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblMikomiNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblShinkokuNoufugaku1)
        Me.pnlHeader.Controls.Add(Me.lblTyukanNofugaku1)
        Me.pnlHeader.Controls.Add(Me.lblNenzeigaku1)
        Me.pnlHeader.Controls.Add(Me.lblTodofuken)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine38)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine39)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine40)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine41)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.lblNo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 32)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(828, 25)
        Me.pnlHeader.TabIndex = 116
        '
        'lblRaikiYoteiNofugaku1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblRaikiYoteiNofugaku1.Appearance = Appearance2
        Me.lblRaikiYoteiNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRaikiYoteiNofugaku1.JustifyFull = True
        Me.lblRaikiYoteiNofugaku1.JustifyPaddingLeft = 5
        Me.lblRaikiYoteiNofugaku1.JustifyPaddingRight = 5
        Me.lblRaikiYoteiNofugaku1.Location = New System.Drawing.Point(708, 3)
        Me.lblRaikiYoteiNofugaku1.Name = "lblRaikiYoteiNofugaku1"
        Me.lblRaikiYoteiNofugaku1.Size = New System.Drawing.Size(115, 23)
        Me.lblRaikiYoteiNofugaku1.TabIndex = 1984
        Me.lblRaikiYoteiNofugaku1.Text = "来期予定納付額"
        '
        'lblSashihikiNofugaku1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSashihikiNofugaku1.Appearance = Appearance3
        Me.lblSashihikiNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNofugaku1.JustifyFull = True
        Me.lblSashihikiNofugaku1.JustifyPaddingLeft = 10
        Me.lblSashihikiNofugaku1.JustifyPaddingRight = 10
        Me.lblSashihikiNofugaku1.Location = New System.Drawing.Point(592, 3)
        Me.lblSashihikiNofugaku1.Name = "lblSashihikiNofugaku1"
        Me.lblSashihikiNofugaku1.Size = New System.Drawing.Size(115, 23)
        Me.lblSashihikiNofugaku1.TabIndex = 1983
        Me.lblSashihikiNofugaku1.Text = "差引納付額"
        '
        'lblMikomiNofugaku1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMikomiNofugaku1.Appearance = Appearance4
        Me.lblMikomiNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugaku1.JustifyFull = True
        Me.lblMikomiNofugaku1.JustifyPaddingLeft = 10
        Me.lblMikomiNofugaku1.JustifyPaddingRight = 10
        Me.lblMikomiNofugaku1.Location = New System.Drawing.Point(476, 3)
        Me.lblMikomiNofugaku1.Name = "lblMikomiNofugaku1"
        Me.lblMikomiNofugaku1.Size = New System.Drawing.Size(115, 23)
        Me.lblMikomiNofugaku1.TabIndex = 1982
        Me.lblMikomiNofugaku1.Text = "見込納付額"
        '
        'lblShinkokuNoufugaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShinkokuNoufugaku1.Appearance = Appearance5
        Me.lblShinkokuNoufugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuNoufugaku1.JustifyFull = True
        Me.lblShinkokuNoufugaku1.JustifyPaddingLeft = 10
        Me.lblShinkokuNoufugaku1.JustifyPaddingRight = 10
        Me.lblShinkokuNoufugaku1.Location = New System.Drawing.Point(360, 3)
        Me.lblShinkokuNoufugaku1.Name = "lblShinkokuNoufugaku1"
        Me.lblShinkokuNoufugaku1.Size = New System.Drawing.Size(115, 23)
        Me.lblShinkokuNoufugaku1.TabIndex = 1981
        Me.lblShinkokuNoufugaku1.Text = "申告納付額"
        '
        'lblTyukanNofugaku1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTyukanNofugaku1.Appearance = Appearance6
        Me.lblTyukanNofugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukanNofugaku1.JustifyFull = True
        Me.lblTyukanNofugaku1.JustifyPaddingLeft = 10
        Me.lblTyukanNofugaku1.JustifyPaddingRight = 10
        Me.lblTyukanNofugaku1.Location = New System.Drawing.Point(244, 3)
        Me.lblTyukanNofugaku1.Name = "lblTyukanNofugaku1"
        Me.lblTyukanNofugaku1.Size = New System.Drawing.Size(115, 23)
        Me.lblTyukanNofugaku1.TabIndex = 1920
        Me.lblTyukanNofugaku1.Text = "中間納付額"
        '
        'lblNenzeigaku1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNenzeigaku1.Appearance = Appearance7
        Me.lblNenzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNenzeigaku1.JustifyFull = True
        Me.lblNenzeigaku1.JustifyPaddingLeft = 10
        Me.lblNenzeigaku1.JustifyPaddingRight = 10
        Me.lblNenzeigaku1.Location = New System.Drawing.Point(128, 3)
        Me.lblNenzeigaku1.Name = "lblNenzeigaku1"
        Me.lblNenzeigaku1.Size = New System.Drawing.Size(115, 23)
        Me.lblNenzeigaku1.TabIndex = 1980
        Me.lblNenzeigaku1.Text = "年税額"
        '
        'lblTodofuken
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTodofuken.Appearance = Appearance8
        Me.lblTodofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodofuken.JustifyFull = True
        Me.lblTodofuken.JustifyPaddingLeft = 5
        Me.lblTodofuken.JustifyPaddingRight = 5
        Me.lblTodofuken.Location = New System.Drawing.Point(35, 3)
        Me.lblTodofuken.Name = "lblTodofuken"
    End Sub

End Class
