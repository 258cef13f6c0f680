Partial Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3

    '''******************************************************************************
    ''' <summary>
    '''     Designer での変更を保持し、フォームのレイアウトを定義します。
    ''' </summary>
    '''******************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '    '
        '    'txtM2_No06
        '    '
        Me.txtM2_No06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No06.TabIndex = 48
        Me.txtM2_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No06.Value = Nothing
        '    '
        '    'txtM2_No09_Under
        '    '
        Me.txtM2_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09_Under.Location = New System.Drawing.Point(433, 367)
        Me.txtM2_No09_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No09_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No09_Under.Name = "txtM2_No09_Under"
        Me.txtM2_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No09_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Under.TabIndex = 53
        Me.txtM2_No09_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No09_Under.Value = Nothing
        '    '
        '    'txtM2_No10_Under
        '    '
        Me.txtM2_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No10_Under.Location = New System.Drawing.Point(433, 397)
        Me.txtM2_No10_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No10_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No10_Under.Name = "txtM2_No10_Under"
        Me.txtM2_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No10_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Under.TabIndex = 56
        Me.txtM2_No10_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No10_Under.Value = Nothing
        '    '
        '    'txtM2_No13_Under
        '    '
        Me.txtM2_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No13_Under.Location = New System.Drawing.Point(433, 488)
        Me.txtM2_No13_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No13_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No13_Under.Name = "txtM2_No13_Under"
        Me.txtM2_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No13_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Under.TabIndex = 63
        Me.txtM2_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No13_Under.Value = Nothing
        '    '
        '    'txtM2_No08
        '    '
        Me.txtM2_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No08.HighlightText = True
        Me.txtM2_No08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No08.Location = New System.Drawing.Point(441, 326)
        Me.txtM2_No08.MaxLength = 14
        Me.txtM2_No08.Name = "txtM2_No08"
        Me.txtM2_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No08.Size = New System.Drawing.Size(88, 20)
        Me.txtM2_No08.TabIndex = 50
        Me.txtM2_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No14_Under
        '    '
        Me.txtM2_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No14_Under.Location = New System.Drawing.Point(433, 519)
        Me.txtM2_No14_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No14_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No14_Under.Name = "txtM2_No14_Under"
        Me.txtM2_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No14_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Under.TabIndex = 66
        Me.txtM2_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No14_Under.Value = Nothing
        '    '
        '    'txtM2_No09_Over_Tani
        '    '
        Me.txtM2_No09_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09_Over_Tani.HighlightText = True
        Me.txtM2_No09_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No09_Over_Tani.Location = New System.Drawing.Point(512, 352)
        Me.txtM2_No09_Over_Tani.MaxLength = 4
        Me.txtM2_No09_Over_Tani.Name = "txtM2_No09_Over_Tani"
        Me.txtM2_No09_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No09_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No09_Over_Tani.TabIndex = 52
        Me.txtM2_No09_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No09_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No15_Under
        '    '
        Me.txtM2_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No15_Under.Location = New System.Drawing.Point(433, 554)
        Me.txtM2_No15_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No15_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No15_Under.Name = "txtM2_No15_Under"
        Me.txtM2_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No15_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Under.TabIndex = 69
        Me.txtM2_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No15_Under.Value = Nothing
        '    '
        '    'txtM2_No16_Under
        '    '
        Me.txtM2_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16_Under.Location = New System.Drawing.Point(433, 588)
        Me.txtM2_No16_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No16_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No16_Under.Name = "txtM2_No16_Under"
        Me.txtM2_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No16_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Under.TabIndex = 72
        Me.txtM2_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No16_Under.Value = Nothing
        '    '
        '    'txtM2_No17_Under
        '    '
        Me.txtM2_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No17_Under.Location = New System.Drawing.Point(433, 623)
        Me.txtM2_No17_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No17_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No17_Under.Name = "txtM2_No17_Under"
        Me.txtM2_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No17_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM2_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Under.TabIndex = 75
        Me.txtM2_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No17_Under.Value = Nothing
        '    '
        '    'txtM2_No10_Over_Tani
        '    '
        Me.txtM2_No10_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No10_Over_Tani.HighlightText = True
        Me.txtM2_No10_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No10_Over_Tani.Location = New System.Drawing.Point(512, 382)
        Me.txtM2_No10_Over_Tani.MaxLength = 4
        Me.txtM2_No10_Over_Tani.Name = "txtM2_No10_Over_Tani"
        Me.txtM2_No10_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No10_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No10_Over_Tani.TabIndex = 55
        Me.txtM2_No10_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No10_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No13_Over_Tani
        '    '
        Me.txtM2_No13_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13_Over_Tani.HighlightText = True
        Me.txtM2_No13_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No13_Over_Tani.Location = New System.Drawing.Point(512, 473)
        Me.txtM2_No13_Over_Tani.MaxLength = 4
        Me.txtM2_No13_Over_Tani.Name = "txtM2_No13_Over_Tani"
        Me.txtM2_No13_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No13_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No13_Over_Tani.TabIndex = 62
        Me.txtM2_No13_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No13_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No14_Over_Tani
        '    '
        Me.txtM2_No14_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14_Over_Tani.HighlightText = True
        Me.txtM2_No14_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No14_Over_Tani.Location = New System.Drawing.Point(512, 504)
        Me.txtM2_No14_Over_Tani.MaxLength = 4
        Me.txtM2_No14_Over_Tani.Name = "txtM2_No14_Over_Tani"
        Me.txtM2_No14_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No14_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No14_Over_Tani.TabIndex = 65
        Me.txtM2_No14_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No14_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No15_Over_Tani
        '    '
        Me.txtM2_No15_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15_Over_Tani.HighlightText = True
        Me.txtM2_No15_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No15_Over_Tani.Location = New System.Drawing.Point(512, 539)
        Me.txtM2_No15_Over_Tani.MaxLength = 4
        Me.txtM2_No15_Over_Tani.Name = "txtM2_No15_Over_Tani"
        Me.txtM2_No15_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No15_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No15_Over_Tani.TabIndex = 68
        Me.txtM2_No15_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No15_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No16_Over_Tani
        '    '
        Me.txtM2_No16_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16_Over_Tani.HighlightText = True
        Me.txtM2_No16_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No16_Over_Tani.Location = New System.Drawing.Point(512, 573)
        Me.txtM2_No16_Over_Tani.MaxLength = 4
        Me.txtM2_No16_Over_Tani.Name = "txtM2_No16_Over_Tani"
        Me.txtM2_No16_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No16_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No16_Over_Tani.TabIndex = 71
        Me.txtM2_No16_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No16_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No17_Over_Tani
        '    '
        Me.txtM2_No17_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17_Over_Tani.HighlightText = True
        Me.txtM2_No17_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No17_Over_Tani.Location = New System.Drawing.Point(512, 605)
        Me.txtM2_No17_Over_Tani.MaxLength = 4
        Me.txtM2_No17_Over_Tani.Name = "txtM2_No17_Over_Tani"
        Me.txtM2_No17_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No17_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM2_No17_Over_Tani.TabIndex = 74
        Me.txtM2_No17_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No17_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '    '
        '    'txtM2_No19
        '    '
        Me.txtM2_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No19.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No19.Location = New System.Drawing.Point(438, 684)
        Me.txtM2_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No19.Name = "txtM2_No19"
        Me.txtM2_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No19.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No19.TabIndex = 77
        Me.txtM2_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No19.Value = Nothing
        '    '
        '    'txtM2_No20
        '    '
        Me.txtM2_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No20.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20.Location = New System.Drawing.Point(438, 726)
        Me.txtM2_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No20.Name = "txtM2_No20"
        Me.txtM2_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No20.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20.TabIndex = 78
        Me.txtM2_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No20.Value = Nothing
        '    '
        '    'txtM2_No21
        '    '
        Me.txtM2_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No21.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No21.Location = New System.Drawing.Point(438, 775)
        Me.txtM2_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No21.Name = "txtM2_No21"
        Me.txtM2_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No21.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.TabIndex = 79
        Me.txtM2_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No21.Value = Nothing
        '    '
        '    'txtM2_No22
        '    '
        Me.txtM2_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No22.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22.Location = New System.Drawing.Point(438, 813)
        Me.txtM2_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No22.Name = "txtM2_No22"
        Me.txtM2_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtM2_No22.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22.TabIndex = 80
        Me.txtM2_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No22.Value = Nothing
        '    '
        '    'txtM2_No23
        '    '
        Me.txtM2_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No23.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtM2_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
