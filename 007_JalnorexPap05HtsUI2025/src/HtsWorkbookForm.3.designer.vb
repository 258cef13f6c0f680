Partial Public Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''コード エディターを使用してこのメソッドの内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        'txtNo05
        '
        Me.txtNo05.Value = Nothing
        '
        'cboNo06_Kbn
        '
        Me.cboNo06_Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNo06_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNo06_Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "(4)－(5)", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "(4)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboNo06_Kbn.Location = New System.Drawing.Point(140, 255)
        Me.cboNo06_Kbn.MenuCenterEnabled = True
        Me.cboNo06_Kbn.MenuLeftEnabled = True
        Me.cboNo06_Kbn.MenuRightEnabled = True
        Me.cboNo06_Kbn.Name = "cboNo06_Kbn"
        Me.cboNo06_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboNo06_Kbn.Size = New System.Drawing.Size(70, 18)
        Me.cboNo06_Kbn.TabIndex = 6
        Me.cboNo06_Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboNo06_Kbn.Value = ""
        '
        'txtNo06
        '
        Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.Location = New System.Drawing.Point(261, 248)
        Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06.Name = "txtNo06"
        Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo06.Size = New System.Drawing.Size(111, 18)
        Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.TabIndex = 7
        Me.txtNo06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo06.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(261, 283)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo07.Size = New System.Drawing.Size(111, 18)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 8
        Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(261, 317)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo08.Size = New System.Drawing.Size(111, 18)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 9
        Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(261, 348)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo09.Size = New System.Drawing.Size(111, 18)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 10
        Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo09.Value = Nothing
        '
        'txtNo10
        '
        Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo10.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.Location = New System.Drawing.Point(261, 382)
        Me.txtNo10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo10.Name = "txtNo10"
        Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo10.Size = New System.Drawing.Size(111, 18)
        Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.TabIndex = 11
        Me.txtNo10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo10.Value = Nothing
        '
        'txtNo11
        '
        Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo11.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.Location = New System.Drawing.Point(261, 423)
        Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo11.Name = "txtNo11"
        Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo11.Size = New System.Drawing.Size(111, 18)
        Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.TabIndex = 12
        Me.txtNo11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo11.Value = Nothing
        '
        'txtNo12
        '
        Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo12.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.Location = New System.Drawing.Point(261, 451)
        Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo12.Name = "txtNo12"
        Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo12.Size = New System.Drawing.Size(111, 18)
        Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.TabIndex = 13
        Me.txtNo12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo12.Value = Nothing
        '
        'txtNo13
        '
        Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo13.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.Location = New System.Drawing.Point(261, 477)
        Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo13.Name = "txtNo13"
        Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo13.Size = New System.Drawing.Size(111, 18)
        Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.TabIndex = 14
        Me.txtNo13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo13.Value = Nothing
        '
        'txtNo14
        '
        Me.txtNo14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo14.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.Location = New System.Drawing.Point(261, 508)
        Me.txtNo14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo14.Name = "txtNo14"
        Me.txtNo14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo14.Size = New System.Drawing.Size(111, 18)
        Me.txtNo14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.TabIndex = 15
        Me.txtNo14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo14.Value = Nothing
        '
        'txtNo15
        '
        Me.txtNo15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo15.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.Location = New System.Drawing.Point(261, 535)
        Me.txtNo15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo15.Name = "txtNo15"
        Me.txtNo15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo15.Size = New System.Drawing.Size(111, 18)
        Me.txtNo15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.TabIndex = 16
        Me.txtNo15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo15.Value = Nothing
        '
        'txtNo16
        '
        Me.txtNo16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo16.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.Location = New System.Drawing.Point(261, 557)
        Me.txtNo16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo16.Name = "txtNo16"
        Me.txtNo16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo16.Size = New System.Drawing.Size(111, 18)
        Me.txtNo16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.TabIndex = 17
        Me.txtNo16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo16.Value = Nothing
        '
        'txtNo17
        '
        Me.txtNo17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo17.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.Location = New System.Drawing.Point(261, 584)
        Me.txtNo17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo17.Name = "txtNo17"
        Me.txtNo17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo17.Size = New System.Drawing.Size(111, 18)
        Me.txtNo17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.TabIndex = 18
        Me.txtNo17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo17.Value = Nothing
        '
        'txtNo18_1
        '
        Me.txtNo18_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo18_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo18_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo18_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18_1.Location = New System.Drawing.Point(514, 131)
        Me.txtNo18_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo18_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo18_1.Name = "txtNo18_1"
        Me.txtNo18_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo18_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo18_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18_1.TabIndex = 19
        Me.txtNo18_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo18_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo18_1.Value = Nothing
        '
        'txtNo18_2
        '
        Me.txtNo18_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo18_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo18_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo18_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18_2.Location = New System.Drawing.Point(625, 131)
        Me.txtNo18_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo18_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo18_2.Name = "txtNo18_2"
        Me.txtNo18_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo18_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo18_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18_2.TabIndex = 20
        Me.txtNo18_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo18_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo18_2.Value = Nothing
        '
        'txtNo19_1
        '
        Me.txtNo19_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo19_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo19_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo19_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19_1.Location = New System.Drawing.Point(514, 153)
        Me.txtNo19_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo19_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo19_1.Name = "txtNo19_1"
        Me.txtNo19_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo19_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo19_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19_1.TabIndex = 21
        Me.txtNo19_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo19_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo19_1.Value = Nothing
        '
        'txtNo19_2
        '
        Me.txtNo19_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo19_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo19_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo19_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19_2.Location = New System.Drawing.Point(625, 153)
        Me.txtNo19_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo19_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo19_2.Name = "txtNo19_2"
        Me.txtNo19_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo19_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo19_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19_2.TabIndex = 22
    End Sub

End Class
