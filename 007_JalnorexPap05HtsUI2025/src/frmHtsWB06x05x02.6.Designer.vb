Partial Public Class frmHtsWB06x05x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''Designer 必須のメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKobetsu_M5_No11
        '
        Me.txtKobetsu_M5_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No11.TabIndex = 50
        Me.txtKobetsu_M5_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M5_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKobetsu_M5_No11.Value = Nothing
        '
        'txtKobetsu_M5_No10
        '
        Me.txtKobetsu_M5_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M5_No10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKobetsu_M5_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No10.Location = New System.Drawing.Point(360, 646)
        Me.txtKobetsu_M5_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M5_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M5_No10.Name = "txtKobetsu_M5_No10"
        Me.txtKobetsu_M5_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKobetsu_M5_No10.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M5_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No10.TabIndex = 49
        Me.txtKobetsu_M5_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M5_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKobetsu_M5_No10.Value = Nothing
        '
        'txtKobetsu_M5_No09
        '
        Me.txtKobetsu_M5_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M5_No09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKobetsu_M5_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No09.Location = New System.Drawing.Point(245, 646)
        Me.txtKobetsu_M5_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M5_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M5_No09.Name = "txtKobetsu_M5_No09"
        Me.txtKobetsu_M5_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKobetsu_M5_No09.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M5_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No09.TabIndex = 48
        Me.txtKobetsu_M5_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M5_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKobetsu_M5_No09.Value = Nothing
        '
        'txtKobetsu_M5_meigara
        '
        Me.txtKobetsu_M5_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_meigara.HighlightText = True
        Me.txtKobetsu_M5_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKobetsu_M5_meigara.Location = New System.Drawing.Point(106, 646)
        Me.txtKobetsu_M5_meigara.MaxLength = 20
        Me.txtKobetsu_M5_meigara.Name = "txtKobetsu_M5_meigara"
        Me.txtKobetsu_M5_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKobetsu_M5_meigara.Size = New System.Drawing.Size(125, 20)
        Me.txtKobetsu_M5_meigara.TabIndex = 47
        Me.txtKobetsu_M5_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboKanben_No19_bumbo
        '
        Me.cboKanben_No19_bumbo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKanben_No19_bumbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKanben_No19_bumbo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "2", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "12", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKanben_No19_bumbo.Location = New System.Drawing.Point(516, 680)
        Me.cboKanben_No19_bumbo.MenuCenterEnabled = True
        Me.cboKanben_No19_bumbo.MenuLeftEnabled = True
        Me.cboKanben_No19_bumbo.MenuRightEnabled = True
        Me.cboKanben_No19_bumbo.Name = "cboKanben_No19_bumbo"
        Me.cboKanben_No19_bumbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.cboKanben_No19_bumbo.Size = New System.Drawing.Size(40, 18)
        Me.cboKanben_No19_bumbo.TabIndex = 54
        Me.cboKanben_No19_bumbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKanben_No19_bumbo.Value = ""
        '
        'lblKanben_No19_bumbo
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.lblKanben_No19_bumbo.Appearance = Appearance1
        Me.lblKanben_No19_bumbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKanben_No19_bumbo.Location = New System.Drawing.Point(511, 680)
        Me.lblKanben_No19_bumbo.Name = "lblKanben_No19_bumbo"
        Me.lblKanben_No19_bumbo.Size = New System.Drawing.Size(50, 18)
        Me.lblKanben_No19_bumbo.TabIndex = 57
        '
        'txtKanben_M1_meigara
        '
        Me.txtKanben_M1_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_meigara.HighlightText = True
        Me.txtKanben_M1_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanben_M1_meigara.Location = New System.Drawing.Point(104, 717)
        Me.txtKanben_M1_meigara.MaxLength = 16
        Me.txtKanben_M1_meigara.Name = "txtKanben_M1_meigara"
        Me.txtKanben_M1_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_meigara.Size = New System.Drawing.Size(104, 20)
        Me.txtKanben_M1_meigara.TabIndex = 55
        Me.txtKanben_M1_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKanben_M1_No15
        '
        Me.txtKanben_M1_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M1_No15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKanben_M1_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_No15.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No15.Location = New System.Drawing.Point(215, 722)
        Me.txtKanben_M1_No15.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M1_No15.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M1_No15.Name = "txtKanben_M1_No15"
        Me.txtKanben_M1_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_No15.Size = New System.Drawing.Size(65, 16)
        Me.txtKanben_M1_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No15.TabIndex = 56
        Me.txtKanben_M1_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M1_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No15.Value = Nothing
        '
        'txtKanben_M1_No16
        '
        Me.txtKanben_M1_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M1_No16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKanben_M1_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_No16.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No16.Location = New System.Drawing.Point(287, 722)
        Me.txtKanben_M1_No16.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M1_No16.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M1_No16.Name = "txtKanben_M1_No16"
        Me.txtKanben_M1_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_No16.Size = New System.Drawing.Size(65, 16)
        Me.txtKanben_M1_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No16.TabIndex = 57
        Me.txtKanben_M1_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M1_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No16.Value = Nothing
        '
        'txtKanben_M1_No17
        '
        Me.txtKanben_M1_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M1_No17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKanben_M1_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_No17.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No17.Location = New System.Drawing.Point(359, 722)
        Me.txtKanben_M1_No17.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M1_No17.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M1_No17.Name = "txtKanben_M1_No17"
        Me.txtKanben_M1_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_No17.Size = New System.Drawing.Size(65, 16)
        Me.txtKanben_M1_No17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No17.TabIndex = 58
        Me.txtKanben_M1_No17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M1_No17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No17.Value = Nothing
        '
        'txtKanben_M1_No18
        '
        Me.txtKanben_M1_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M1_No18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKanben_M1_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_No18.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No18.Location = New System.Drawing.Point(432, 722)
        Me.txtKanben_M1_No18.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M1_No18.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M1_No18.Name = "txtKanben_M1_No18"
        Me.txtKanben_M1_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_No18.Size = New System.Drawing.Size(65, 16)
        Me.txtKanben_M1_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No18.TabIndex = 59
        Me.txtKanben_M1_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M1_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No18.Value = Nothing
        '
        'txtKanben_M1_No21
        '
        Me.txtKanben_M1_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M1_No21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKanben_M1_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M1_No21.Location = New System.Drawing.Point(646, 717)
        Me.txtKanben_M1_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanben_M1_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanben_M1_No21.Name = "txtKanben_M1_No21"
        Me.txtKanben_M1_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_No21.Size = New System.Drawing.Size(100, 20)
        Me.txtKanben_M1_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No21.TabIndex = 62
        Me.txtKanben_M1_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M1_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No21.Value = Nothing
        '
        'txtKanben_M1_No20
        '
        Me.txtKanben_M1_No20.BackColor = System.Drawing.Color.White
        Me.txtKanben_M1_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M1_No20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKanben_M1_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanben_M1_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanben_M1_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M1_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M1_No20.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M1_No20.Location = New System.Drawing.Point(583, 717)
        Me.txtKanben_M1_No20.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKanben_M1_No20.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKanben_M1_No20.Name = "txtKanben_M1_No20"
        Me.txtKanben_M1_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanben_M1_No20.Size = New System.Drawing.Size(42, 20)
        Me.txtKanben_M1_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M1_No20.TabIndex = 61
        Me.txtKanben_M1_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanben_M1_No20.Value = Nothing
        '
        'txtSonota_Kei_No22
        '
        Me.txtSonota_Kei_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonota_Kei_No22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonota_Kei_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_Kei_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_Kei_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_Kei_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_Kei_No22.Location = New System.Drawing.Point(438, 1043)
        Me.txtSonota_Kei_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonota_Kei_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonota_Kei_No22.Name = "txtSonota_Kei_No22"
        Me.txtSonota_Kei_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonota_Kei_No22.Size = New System.Drawing.Size(100, 20)
        Me.txtSonota_Kei_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_Kei_No22.TabIndex = 125
        Me.txtSonota_Kei_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonota_Kei_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonota_Kei_No22.Value = Nothing
        '
        'txtSonota_Kei_No23
        '
        Me.txtSonota_Kei_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonota_Kei_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonota_Kei_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_Kei_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_Kei_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_Kei_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_Kei_No23.Location = New System.Drawing.Point(558, 1043)
        Me.txtSonota_Kei_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonota_Kei_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonota_Kei_No23.Name = "txtSonota_Kei_No23"
        Me.txtSonota_Kei_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonota_Kei_No23.Size = New System.Drawing.Size(100, 20)
        Me.txtSonota_Kei_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_Kei_No23.TabIndex = 126
        Me.txtSonota_Kei_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonota_Kei_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonota_Kei_No23.Value = Nothing
        '
        'txtSonota_M1_No22
        '
        Me.txtSonota_M1_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonota_M1_No22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonota_M1_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_M1_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M1_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_M1_No22.Location = New System.Drawing.Point(438, 918)
        Me.txtSonota_M1_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonota_M1_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonota_M1_No22.Name = "txtSonota_M1_No22"
        Me.txtSonota_M1_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonota_M1_No22.Size = New System.Drawing.Size(100, 20)
        Me.txtSonota_M1_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_No22.TabIndex = 98
        Me.txtSonota_M1_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonota_M1_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonota_M1_No22.Value = Nothing
        '
        'txtSonota_M1_No23
        '
        Me.txtSonota_M1_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonota_M1_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonota_M1_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_M1_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M1_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonota_M1_No23.Location = New System.Drawing.Point(558, 918)
        Me.txtSonota_M1_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonota_M1_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonota_M1_No23.Name = "txtSonota_M1_No23"
        Me.txtSonota_M1_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonota_M1_No23.Size = New System.Drawing.Size(100, 20)
        Me.txtSonota_M1_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_No23.TabIndex = 99
        Me.txtSonota_M1_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonota_M1_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonota_M1_No23.Value = Nothing
        '
        'txtSonota_M1_Sanko
        '
        Me.txtSonota_M1_Sanko.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_Sanko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M1_Sanko.HighlightText = True
        Me.txtSonota_M1_Sanko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonota_M1_Sanko.Location = New System.Drawing.Point(675, 918)
        Me.txtSonota_M1_Sanko.MaxLength = 12
        Me.txtSonota_M1_Sanko.Name = "txtSonota_M1_Sanko"
        Me.txtSonota_M1_Sanko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonota_M1_Sanko.Size = New System.Drawing.Size(76, 20)
        Me.txtSonota_M1_Sanko.TabIndex = 100
        Me.txtSonota_M1_Sanko.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonota_M1_HojinName
        '
        Me.txtSonota_M1_HojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_HojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M1_HojinName.HighlightText = True
        Me.txtSonota_M1_HojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonota_M1_HojinName.Location = New System.Drawing.Point(90, 918)
        Me.txtSonota_M1_HojinName.MaxLength = 16
        Me.txtSonota_M1_HojinName.Name = "txtSonota_M1_HojinName"
        Me.txtSonota_M1_HojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonota_M1_HojinName.Size = New System.Drawing.Size(104, 20)
        Me.txtSonota_M1_HojinName.TabIndex = 95
        Me.txtSonota_M1_HojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonota_M1_Address
        '
        Me.txtSonota_M1_Address.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonota_M1_Address.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M1_Address.HighlightText = True
        Me.txtSonota_M1_Address.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonota_M1_Address.Location = New System.Drawing.Point(216, 918)
        Me.txtSonota_M1_Address.MaxLength = 20
        Me.txtSonota_M1_Address.Name = "txtSonota_M1_Address"
    End Sub

End Class
