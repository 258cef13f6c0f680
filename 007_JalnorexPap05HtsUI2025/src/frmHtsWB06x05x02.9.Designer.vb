Partial Public Class frmHtsWB06x05x02
    Inherits frmHtsTreePageBase3

    '** メモ: プロシージャ 'InitializeComponent' の変更には、Windows フォーム デザイナを使用してください。  
    '** コード エディタを使って、プロシージャを変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtKanben_M4_No21
        '
        Me.txtKanben_M4_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No21.Location = New System.Drawing.Point(646, 792)
        Me.txtKanben_M4_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanben_M4_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanben_M4_No21.Name = "txtKanben_M4_No21"
        Me.txtKanben_M4_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No21.Size = New System.Drawing.Size(100, 20)
        Me.txtKanben_M4_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No21.TabIndex = 86
        Me.txtKanben_M4_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M4_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No21.Value = Nothing
        '
        'txtKanben_M4_No20
        '
        Me.txtKanben_M4_No20.BackColor = System.Drawing.Color.White
        Me.txtKanben_M4_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M4_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanben_M4_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanben_M4_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M4_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No20.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M4_No20.Location = New System.Drawing.Point(583, 792)
        Me.txtKanben_M4_No20.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKanben_M4_No20.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKanben_M4_No20.Name = "txtKanben_M4_No20"
        Me.txtKanben_M4_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No20.Size = New System.Drawing.Size(42, 20)
        Me.txtKanben_M4_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No20.TabIndex = 85
        Me.txtKanben_M4_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No20.Value = Nothing
        '
        'txtKanben_M4_No19
        '
        Me.txtKanben_M4_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M4_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No19.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No19.Location = New System.Drawing.Point(505, 792)
        Me.txtKanben_M4_No19.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M4_No19.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M4_No19.Name = "txtKanben_M4_No19"
        Me.txtKanben_M4_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No19.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M4_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No19.TabIndex = 84
        Me.txtKanben_M4_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M4_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No19.Value = Nothing
        '
        'txtKanben_M4_No18
        '
        Me.txtKanben_M4_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M4_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No18.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No18.Location = New System.Drawing.Point(432, 792)
        Me.txtKanben_M4_No18.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M4_No18.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M4_No18.Name = "txtKanben_M4_No18"
        Me.txtKanben_M4_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No18.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M4_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No18.TabIndex = 83
        Me.txtKanben_M4_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M4_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No18.Value = Nothing
        '
        'txtKanben_M4_No17
        '
        Me.txtKanben_M4_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M4_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No17.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No17.Location = New System.Drawing.Point(359, 792)
        Me.txtKanben_M4_No17.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M4_No17.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M4_No17.Name = "txtKanben_M4_No17"
        Me.txtKanben_M4_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No17.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M4_No17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No17.TabIndex = 82
        Me.txtKanben_M4_No17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M4_No17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No17.Value = Nothing
        '
        'txtKanben_M4_No16
        '
        Me.txtKanben_M4_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M4_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No16.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No16.Location = New System.Drawing.Point(287, 792)
        Me.txtKanben_M4_No16.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M4_No16.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M4_No16.Name = "txtKanben_M4_No16"
        Me.txtKanben_M4_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No16.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M4_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No16.TabIndex = 81
        Me.txtKanben_M4_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M4_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No16.Value = Nothing
        '
        'txtKanben_M4_No15
        '
        Me.txtKanben_M4_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M4_No15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M4_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_No15.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M4_No15.Location = New System.Drawing.Point(215, 792)
        Me.txtKanben_M4_No15.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M4_No15.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M4_No15.Name = "txtKanben_M4_No15"
        Me.txtKanben_M4_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_No15.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M4_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_No15.TabIndex = 80
        Me.txtKanben_M4_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M4_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M4_No15.Value = Nothing
        '
        'txtKanben_M4_meigara
        '
        Me.txtKanben_M4_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M4_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M4_meigara.HighlightText = True
        Me.txtKanben_M4_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanben_M4_meigara.Location = New System.Drawing.Point(104, 792)
        Me.txtKanben_M4_meigara.MaxLength = 16
        Me.txtKanben_M4_meigara.Name = "txtKanben_M4_meigara"
        Me.txtKanben_M4_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M4_meigara.Size = New System.Drawing.Size(104, 20)
        Me.txtKanben_M4_meigara.TabIndex = 79
        Me.txtKanben_M4_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtKanben_M5_No21
        '
        Me.txtKanben_M5_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No21.Location = New System.Drawing.Point(646, 817)
        Me.txtKanben_M5_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanben_M5_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanben_M5_No21.Name = "txtKanben_M5_No21"
        Me.txtKanben_M5_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No21.Size = New System.Drawing.Size(100, 20)
        Me.txtKanben_M5_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No21.TabIndex = 94
        Me.txtKanben_M5_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M5_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No21.Value = Nothing
        '
        'txtKanben_M5_No20
        '
        Me.txtKanben_M5_No20.BackColor = System.Drawing.Color.White
        Me.txtKanben_M5_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanben_M5_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanben_M5_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M5_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No20.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKanben_M5_No20.Location = New System.Drawing.Point(583, 817)
        Me.txtKanben_M5_No20.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKanben_M5_No20.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKanben_M5_No20.Name = "txtKanben_M5_No20"
        Me.txtKanben_M5_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No20.Size = New System.Drawing.Size(42, 20)
        Me.txtKanben_M5_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No20.TabIndex = 93
        Me.txtKanben_M5_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No20.Value = Nothing
        '
        'txtKanben_M5_No19
        '
        Me.txtKanben_M5_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No19.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No19.Location = New System.Drawing.Point(505, 817)
        Me.txtKanben_M5_No19.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M5_No19.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M5_No19.Name = "txtKanben_M5_No19"
        Me.txtKanben_M5_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No19.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M5_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No19.TabIndex = 92
        Me.txtKanben_M5_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M5_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No19.Value = Nothing
        '
        'txtKanben_M5_No18
        '
        Me.txtKanben_M5_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No18.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No18.Location = New System.Drawing.Point(432, 817)
        Me.txtKanben_M5_No18.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M5_No18.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M5_No18.Name = "txtKanben_M5_No18"
        Me.txtKanben_M5_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No18.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M5_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No18.TabIndex = 91
        Me.txtKanben_M5_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M5_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No18.Value = Nothing
        '
        'txtKanben_M5_No17
        '
        Me.txtKanben_M5_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No17.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No17.Location = New System.Drawing.Point(359, 817)
        Me.txtKanben_M5_No17.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M5_No17.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M5_No17.Name = "txtKanben_M5_No17"
        Me.txtKanben_M5_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No17.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M5_No17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No17.TabIndex = 90
        Me.txtKanben_M5_No17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M5_No17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No17.Value = Nothing
        '
        'txtKanben_M5_No16
        '
        Me.txtKanben_M5_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No16.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No16.Location = New System.Drawing.Point(287, 817)
        Me.txtKanben_M5_No16.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M5_No16.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M5_No16.Name = "txtKanben_M5_No16"
        Me.txtKanben_M5_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No16.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M5_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No16.TabIndex = 89
        Me.txtKanben_M5_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M5_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No16.Value = Nothing
        '
        'txtKanben_M5_No15
        '
        Me.txtKanben_M5_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanben_M5_No15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueOnEmptyDisplayText
        Me.txtKanben_M5_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_No15.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanben_M5_No15.Location = New System.Drawing.Point(215, 817)
        Me.txtKanben_M5_No15.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKanben_M5_No15.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKanben_M5_No15.Name = "txtKanben_M5_No15"
        Me.txtKanben_M5_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.IMENormal, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_No15.Size = New System.Drawing.Size(65, 20)
        Me.txtKanben_M5_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_No15.TabIndex = 88
        Me.txtKanben_M5_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanben_M5_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKanben_M5_No15.Value = Nothing
        '
        'txtKanben_M5_meigara
        '
        Me.txtKanben_M5_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKanben_M5_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanben_M5_meigara.HighlightText = True
        Me.txtKanben_M5_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanben_M5_meigara.Location = New System.Drawing.Point(104, 817)
        Me.txtKanben_M5_meigara.MaxLength = 16
        Me.txtKanben_M5_meigara.Name = "txtKanben_M5_meigara"
        Me.txtKanben_M5_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKanben_M5_meigara.Size = New System.Drawing.Size(104, 20)
        Me.txtKanben_M5_meigara.TabIndex = 87
        Me.txtKanben_M5_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtSonota_M2_ShiharaiYMD
        '
        Me.txtSonota_M2_ShiharaiYMD.BackColor = System.Drawing.Color.White
        Me.txtSonota_M2_ShiharaiYMD.ButtonWidth = 10
        Me.txtSonota_M2_ShiharaiYMD.Day = 0
        Me.txtSonota_M2_ShiharaiYMD.DefaultValue = New Date(CType(0, Long))
        Me.txtSonota_M2_ShiharaiYMD.Era = ""
        Me.txtSonota_M2_ShiharaiYMD.EraNumber = 0
        Me.txtSonota_M2_ShiharaiYMD.EraRangeDate = New Date(CType(0, Long))
        Me.txtSonota_M2_ShiharaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M2_ShiharaiYMD.Location = New System.Drawing.Point(351, 943)
        Me.txtSonota_M2_ShiharaiYMD.Month = 0
        Me.txtSonota_M2_ShiharaiYMD.Name = "txtSonota_M2_ShiharaiYMD"
        Me.txtSonota_M2_ShiharaiYMD.Size = New System.Drawing.Size(82, 20)
        Me.txtSonota_M2_ShiharaiYMD.TabIndex = 103
        Me.txtSonota_M2_ShiharaiYMD.Value = New Date(CType(0, Long))
        Me.txtSonota_M2_ShiharaiYMD.Year = 0
        '
        'txtSonota_M3_ShiharaiYMD
        '
        Me.txtSonota_M3_ShiharaiYMD.BackColor = System.Drawing.Color.White
        Me.txtSonota_M3_ShiharaiYMD.ButtonWidth = 10
        Me.txtSonota_M3_ShiharaiYMD.Day = 0
        Me.txtSonota_M3_ShiharaiYMD.DefaultValue = New Date(CType(0, Long))
    End Sub

End Class
