Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance390 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtShokei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei6.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei6.TabIndex = 0
        Me.txtShokei6.TabStop = False
        Me.txtShokei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei6.Value = Nothing
        Me.txtShokei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei4.Location = New System.Drawing.Point(479, 597)
        Me.txtShokei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei4.Name = "txtShokei4"
        Me.txtShokei4.ReadOnly = True
        Me.txtShokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei4.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei4.TabIndex = 0
        Me.txtShokei4.TabStop = False
        Me.txtShokei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei4.Value = Nothing
        Me.txtShokei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei3_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei3_2.Location = New System.Drawing.Point(363, 597)
        Me.txtShokei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei3_2.Name = "txtShokei3_2"
        Me.txtShokei3_2.ReadOnly = True
        Me.txtShokei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei3_2.TabIndex = 0
        Me.txtShokei3_2.TabStop = False
        Me.txtShokei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei3_2.Value = Nothing
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine39.Location = New System.Drawing.Point(360, 595)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine39.TabIndex = 2094
        Me.JalnorexLine39.TabStop = False
        Me.txtShokei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei3_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei3_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei3_1.Location = New System.Drawing.Point(363, 573)
        Me.txtShokei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei3_1.Name = "txtShokei3_1"
        Me.txtShokei3_1.ReadOnly = True
        Me.txtShokei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei3_1.TabIndex = 0
        Me.txtShokei3_1.TabStop = False
        Me.txtShokei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei3_1.Value = Nothing
        Me.txtShokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei2.Location = New System.Drawing.Point(247, 597)
        Me.txtShokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei2.Name = "txtShokei2"
        Me.txtShokei2.ReadOnly = True
        Me.txtShokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei2.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei2.TabIndex = 0
        Me.txtShokei2.TabStop = False
        Me.txtShokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei2.Value = Nothing
        Me.txtShokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei1.Location = New System.Drawing.Point(131, 597)
        Me.txtShokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei1.Name = "txtShokei1"
        Me.txtShokei1.ReadOnly = True
        Me.txtShokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei1.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei1.TabIndex = 0
        Me.txtShokei1.TabStop = False
        Me.txtShokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei1.Value = Nothing
        Appearance390.TextHAlignAsString = "Center"
        Appearance390.TextVAlignAsString = "Middle"
        Me.lblShokei.Appearance = Appearance390
        Me.lblShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokei.JustifyFull = True
        Me.lblShokei.JustifyPaddingLeft = 5
        Me.lblShokei.JustifyPaddingRight = 5
        Me.lblShokei.Location = New System.Drawing.Point(3, 572)
        Me.lblShokei.Name = "lblShokei"
        Me.lblShokei.Size = New System.Drawing.Size(125, 47)
        Me.lblShokei.TabIndex = 2090
        Me.lblShokei.Text = "小計"
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer),  _
                CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine40.Location = New System.Drawing.Point(3, 619)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine40.TabIndex = 2089
        Me.JalnorexLine40.TabStop = False
        Me.txtShokei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei5_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei5_2.Location = New System.Drawing.Point(595, 597)
        Me.txtShokei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei5_2.Name = "txtShokei5_2"
        Me.txtShokei5_2.ReadOnly = True
        Me.txtShokei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei5_2.TabIndex = 0
        Me.txtShokei5_2.TabStop = False
        Me.txtShokei5_2.Value = Nothing
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine41.Location = New System.Drawing.Point(592, 595)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine41.TabIndex = 2087
        Me.JalnorexLine41.TabStop = False
        Me.txtShokei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShokei5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei5_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShokei5_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei5_1.Location = New System.Drawing.Point(595, 573)
        Me.txtShokei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei5_1.Name = "txtShokei5_1"
        Me.txtShokei5_1.ReadOnly = True
        Me.txtShokei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtShokei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei5_1.TabIndex = 0
        Me.txtShokei5_1.TabStop = False
        Me.txtShokei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShokei5_1.Value = Nothing
        Me.txtShityosonminzei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonminzei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShityosonminzei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonminzei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonminzei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShityosonminzei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShityosonminzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonminzei6.Location = New System.Drawing.Point(711, 549)
        Me.txtShityosonminzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonminzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonminzei6.Name = "txtShityosonminzei6"
        Me.txtShityosonminzei6.ReadOnly = True
        Me.txtShityosonminzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonminzei6.Size = New System.Drawing.Size(111, 21)
        Me.txtShityosonminzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei6.TabIndex = 0
        Me.txtShityosonminzei6.TabStop = False
        Me.txtShityosonminzei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShityosonminzei6.Value = Nothing
        Me.txtShityosonminzei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonminzei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShityosonminzei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonminzei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonminzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShityosonminzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShityosonminzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonminzei4.Location = New System.Drawing.Point(479, 549)
        Me.txtShityosonminzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonminzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonminzei4.Name = "txtShityosonminzei4"
        Me.txtShityosonminzei4.ReadOnly = True
        Me.txtShityosonminzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonminzei4.Size = New System.Drawing.Size(111, 21)
        Me.txtShityosonminzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei4.TabIndex = 0
        Me.txtShityosonminzei4.TabStop = False
        Me.txtShityosonminzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShityosonminzei4.Value = Nothing
        Me.txtShityosonminzei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonminzei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShityosonminzei3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonminzei3_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonminzei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShityosonminzei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShityosonminzei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonminzei3_2.Location = New System.Drawing.Point(363, 549)
        Me.txtShityosonminzei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonminzei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonminzei3_2.Name = "txtShityosonminzei3_2"
        Me.txtShityosonminzei3_2.ReadOnly = True
        Me.txtShityosonminzei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonminzei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtShityosonminzei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei3_2.TabIndex = 0
        Me.txtShityosonminzei3_2.TabStop = False
        Me.txtShityosonminzei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShityosonminzei3_2.Value = Nothing
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine36.Location = New System.Drawing.Point(360, 547)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine36.TabIndex = 2082
        Me.JalnorexLine36.TabStop = False
        Me.txtShityosonminzei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonminzei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShityosonminzei3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonminzei3_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei3_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonminzei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShityosonminzei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShityosonminzei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonminzei3_1.Location = New System.Drawing.Point(363, 525)
        Me.txtShityosonminzei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonminzei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonminzei3_1.Name = "txtShityosonminzei3_1"
        Me.txtShityosonminzei3_1.ReadOnly = True
        Me.txtShityosonminzei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonminzei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtShityosonminzei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei3_1.TabIndex = 0
        Me.txtShityosonminzei3_1.TabStop = False
        Me.txtShityosonminzei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShityosonminzei3_1.Value = Nothing
        Me.txtShityosonminzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonminzei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShityosonminzei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonminzei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonminzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShityosonminzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShityosonminzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonminzei2.Location = New System.Drawing.Point(247, 549)
        Me.txtShityosonminzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonminzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonminzei2.Name = "txtShityosonminzei2"
        Me.txtShityosonminzei2.ReadOnly = True
        Me.txtShityosonminzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, _
                New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonminzei2.Size = New System.Drawing.Size(111, 21)
        Me.txtShityosonminzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right,  _
        False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei2.TabIndex = 0
        Me.txtShityosonminzei2.TabStop = False
        Me.txtShityosonminzei2.Value = Nothing
        Me.txtShityosonminzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonminzei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShityosonminzei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonminzei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer),  _
                CType(CType(255, Byte), Integer))
        Me.txtShityosonminzei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonminzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShityosonminzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonminzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShityosonminzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonminzei1.Location = New System.Drawing.Point(131, 549)
        Me.txtShityosonminzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub
End Class
