Partial Public Class frmHtsWB06x05x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''Windowsフォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtKanben_M1_No19
        '
        Me.txtKanben_M1_No19.Size = New System.Drawing.Size(65, 16)
        Me.txtKanben_M1_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M1_No19.TabIndex = 60
        Me.txtKanben_M1_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M1_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No19.Value = Nothing
        '
        'txtKanben_M2_meigara
        '
        Me.txtKanben_M2_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_meigara.HighlightText = True
        Me.txtKanben_M2_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanben_M2_meigara.Location = New System.Drawing.Point(104, 742)
        Me.txtKanben_M2_meigara.MaxLength = 16
        Me.txtKanben_M2_meigara.Name = "txtKanben_M2_meigara"
        Me.txtKanben_M2_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_meigara.Size = New System.Drawing.Size(104, 20)
        Me.txtKanben_M2_meigara.TabIndex = 63
        Me.txtKanben_M2_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKanben_M2_No15
        '
        Me.txtKanben_M2_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No15.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No15.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No15.Location = New System.Drawing.Point(215, 742)
        Me.txtKanben_M2_No15.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M2_No15.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M2_No15.Name = "txtKanben_M2_No15"
        Me.txtKanben_M2_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No15.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M2_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No15.TabIndex = 64
        Me.txtKanben_M2_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M2_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No15.Value = Nothing
        '
        'txtKanben_M2_No16
        '
        Me.txtKanben_M2_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No16.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No16.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No16.Location = New System.Drawing.Point(287, 742)
        Me.txtKanben_M2_No16.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M2_No16.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M2_No16.Name = "txtKanben_M2_No16"
        Me.txtKanben_M2_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No16.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M2_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No16.TabIndex = 65
        Me.txtKanben_M2_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M2_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No16.Value = Nothing
        '
        'txtKanben_M2_No17
        '
        Me.txtKanben_M2_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No17.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No17.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No17.Location = New System.Drawing.Point(359, 742)
        Me.txtKanben_M2_No17.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M2_No17.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M2_No17.Name = "txtKanben_M2_No17"
        Me.txtKanben_M2_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No17.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M2_No17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No17.TabIndex = 66
        Me.txtKanben_M2_No17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M2_No17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No17.Value = Nothing
        '
        'txtKanben_M2_No18
        '
        Me.txtKanben_M2_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No18.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No18.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No18.Location = New System.Drawing.Point(432, 742)
        Me.txtKanben_M2_No18.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M2_No18.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M2_No18.Name = "txtKanben_M2_No18"
        Me.txtKanben_M2_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No18.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M2_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No18.TabIndex = 67
        Me.txtKanben_M2_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M2_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No18.Value = Nothing
        '
        'txtKanben_M2_No19
        '
        Me.txtKanben_M2_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No19.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No19.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No19.Location = New System.Drawing.Point(505, 742)
        Me.txtKanben_M2_No19.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M2_No19.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M2_No19.Name = "txtKanben_M2_No19"
        Me.txtKanben_M2_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No19.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M2_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No19.TabIndex = 68
        Me.txtKanben_M2_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M2_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No19.Value = Nothing
        '
        'txtKanben_M2_No21
        '
        Me.txtKanben_M2_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No21.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M2_No21.Location = New System.Drawing.Point(646, 742)
        Me.txtKanben_M2_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanben_M2_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanben_M2_No21.Name = "txtKanben_M2_No21"
        Me.txtKanben_M2_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No21.Size = New System.Drawing.Size(100, 20)
        Me.txtKanben_M2_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No21.TabIndex = 70
        Me.txtKanben_M2_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M2_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No21.Value = Nothing
        '
        'txtKanben_M2_No20
        '
        Me.txtKanben_M2_No20.BackColor = System.Drawing.Color.White
        Me.txtKanben_M2_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M2_No20.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M2_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanben_M2_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanben_M2_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M2_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M2_No20.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M2_No20.Location = New System.Drawing.Point(583, 742)
        Me.txtKanben_M2_No20.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKanben_M2_No20.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKanben_M2_No20.Name = "txtKanben_M2_No20"
        Me.txtKanben_M2_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M2_No20.Size = New System.Drawing.Size(42, 20)
        Me.txtKanben_M2_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M2_No20.TabIndex = 69
        Me.txtKanben_M2_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M2_No20.Value = Nothing
        '
        'txtKanben_M3_No21
        '
        Me.txtKanben_M3_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No21.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No21.Location = New System.Drawing.Point(646, 767)
        Me.txtKanben_M3_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanben_M3_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanben_M3_No21.Name = "txtKanben_M3_No21"
        Me.txtKanben_M3_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No21.Size = New System.Drawing.Size(100, 20)
        Me.txtKanben_M3_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No21.TabIndex = 78
        Me.txtKanben_M3_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M3_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No21.Value = Nothing
        '
        'txtKanben_M3_No20
        '
        Me.txtKanben_M3_No20.BackColor = System.Drawing.Color.White
        Me.txtKanben_M3_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No20.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanben_M3_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanben_M3_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M3_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No20.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M3_No20.Location = New System.Drawing.Point(583, 767)
        Me.txtKanben_M3_No20.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKanben_M3_No20.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKanben_M3_No20.Name = "txtKanben_M3_No20"
        Me.txtKanben_M3_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No20.Size = New System.Drawing.Size(42, 20)
        Me.txtKanben_M3_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No20.TabIndex = 77
        Me.txtKanben_M3_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No20.Value = Nothing
        '
        'txtKanben_M3_No19
        '
        Me.txtKanben_M3_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No19.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No19.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No19.Location = New System.Drawing.Point(505, 767)
        Me.txtKanben_M3_No19.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M3_No19.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M3_No19.Name = "txtKanben_M3_No19"
        Me.txtKanben_M3_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No19.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M3_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No19.TabIndex = 76
        Me.txtKanben_M3_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M3_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No19.Value = Nothing
        '
        'txtKanben_M3_No18
        '
        Me.txtKanben_M3_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No18.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No18.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No18.Location = New System.Drawing.Point(432, 767)
        Me.txtKanben_M3_No18.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M3_No18.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M3_No18.Name = "txtKanben_M3_No18"
        Me.txtKanben_M3_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No18.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M3_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No18.TabIndex = 75
        Me.txtKanben_M3_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M3_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No18.Value = Nothing
        '
        'txtKanben_M3_No17
        '
        Me.txtKanben_M3_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No17.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No17.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No17.Location = New System.Drawing.Point(359, 767)
        Me.txtKanben_M3_No17.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M3_No17.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M3_No17.Name = "txtKanben_M3_No17"
        Me.txtKanben_M3_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No17.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M3_No17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No17.TabIndex = 74
        Me.txtKanben_M3_No17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M3_No17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No17.Value = Nothing
        '
        'txtKanben_M3_No16
        '
        Me.txtKanben_M3_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No16.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No16.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No16.Location = New System.Drawing.Point(287, 767)
        Me.txtKanben_M3_No16.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M3_No16.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M3_No16.Name = "txtKanben_M3_No16"
        Me.txtKanben_M3_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No16.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M3_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No16.TabIndex = 73
        Me.txtKanben_M3_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M3_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No16.Value = Nothing
        '
        'txtKanben_M3_No15
        '
        Me.txtKanben_M3_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M3_No15.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M3_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_No15.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M3_No15.Location = New System.Drawing.Point(215, 767)
        Me.txtKanben_M3_No15.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M3_No15.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M3_No15.Name = "txtKanben_M3_No15"
        Me.txtKanben_M3_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_No15.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M3_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_No15.TabIndex = 72
        Me.txtKanben_M3_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKanben_M3_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M3_No15.Value = Nothing
        '
        'txtKanben_M3_meigara
        '
        Me.txtKanben_M3_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtKanben_M3_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M3_meigara.HighlightText = True
        Me.txtKanben_M3_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanben_M3_meigara.Location = New System.Drawing.Point(104, 767)
        Me.txtKanben_M3_meigara.MaxLength = 16
        Me.txtKanben_M3_meigara.Name = "txtKanben_M3_meigara"
        Me.txtKanben_M3_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanben_M3_meigara.Size = New System.Drawing.Size(104, 20)
        Me.txtKanben_M3_meigara.TabIndex = 71
        Me.txtKanben_M3_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKanben_M4_No21
        '
        Me.txtKanben_M4_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No21.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKanben_M4_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
