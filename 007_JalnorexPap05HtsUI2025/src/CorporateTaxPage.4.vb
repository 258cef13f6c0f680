Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    '-------------------------------------------------------------------------------
    ' コントロール初期化
    '-------------------------------------------------------------------------------
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtEntaizei6
        '
        Dim Shortcuts1 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaizei6.Shortcuts = Shortcuts1
        Me.txtEntaizei6.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaizei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei6.TabIndex = 710
        Me.txtEntaizei6.TabStop = False
        Me.txtEntaizei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaizei6.Value = Nothing
        '
        'txtEntaizei2
        '
        Me.txtEntaizei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei2.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtEntaizei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei2.Location = New System.Drawing.Point(269, 1054)
        Me.txtEntaizei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaizei2.Name = "txtEntaizei2"
        Dim Shortcuts2 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaizei2.Shortcuts = Shortcuts2
        Me.txtEntaizei2.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaizei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei2.TabIndex = 132
        Me.txtEntaizei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaizei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaizei2.Value = Nothing
        '
        'txtEntaizei1
        '
        Me.txtEntaizei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei1.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtEntaizei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei1.Location = New System.Drawing.Point(158, 1054)
        Me.txtEntaizei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaizei1.Name = "txtEntaizei1"
        Dim Shortcuts3 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaizei1.Shortcuts = Shortcuts3
        Me.txtEntaizei1.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaizei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei1.TabIndex = 131
        Me.txtEntaizei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaizei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaizei1.Value = Nothing
        '
        'txtEntaizei4
        '
        Me.txtEntaizei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei4.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtEntaizei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei4.Location = New System.Drawing.Point(491, 1054)
        Me.txtEntaizei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaizei4.Name = "txtEntaizei4"
        Dim Shortcuts4 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaizei4.Shortcuts = Shortcuts4
        Me.txtEntaizei4.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaizei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei4.TabIndex = 134
        Me.txtEntaizei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaizei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaizei4.Value = Nothing
        '
        'txtEntaizei5
        '
        Me.txtEntaizei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei5.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtEntaizei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei5.Location = New System.Drawing.Point(602, 1054)
        Me.txtEntaizei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaizei5.Name = "txtEntaizei5"
        Dim Shortcuts5 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaizei5.Shortcuts = Shortcuts5
        Me.txtEntaizei5.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaizei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei5.TabIndex = 135
        Me.txtEntaizei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaizei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaizei5.Value = Nothing
        '
        'txtEntaizei3
        '
        Me.txtEntaizei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei3.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtEntaizei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei3.Location = New System.Drawing.Point(380, 1054)
        Me.txtEntaizei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaizei3.Name = "txtEntaizei3"
        Dim Shortcuts6 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaizei3.Shortcuts = Shortcuts6
        Me.txtEntaizei3.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaizei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei3.TabIndex = 133
        Me.txtEntaizei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaizei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaizei3.Value = Nothing
        '
        'txtKasan6
        '
        Me.txtKasan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasan6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasan6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKasan6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasan6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasan6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasan6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKasan6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasan6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKasan6.Location = New System.Drawing.Point(713, 1030)
        Me.txtKasan6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasan6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasan6.Name = "txtKasan6"
        Me.txtKasan6.ReadOnly = True
        Dim Shortcuts7 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtKasan6.Shortcuts = Shortcuts7
        Me.txtKasan6.Size = New System.Drawing.Size(108, 21)
        Me.txtKasan6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan6.TabIndex = 698
        Me.txtKasan6.TabStop = False
        Me.txtKasan6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasan6.Value = Nothing
        '
        'txtKasan2
        '
        Me.txtKasan2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasan2.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKasan2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasan2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan2.Location = New System.Drawing.Point(269, 1030)
        Me.txtKasan2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasan2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasan2.Name = "txtKasan2"
        Dim Shortcuts8 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtKasan2.Shortcuts = Shortcuts8
        Me.txtKasan2.Size = New System.Drawing.Size(108, 21)
        Me.txtKasan2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan2.TabIndex = 127
        Me.txtKasan2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasan2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasan2.Value = Nothing
        '
        'txtKasan1
        '
        Me.txtKasan1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasan1.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKasan1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasan1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan1.Location = New System.Drawing.Point(158, 1030)
        Me.txtKasan1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasan1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasan1.Name = "txtKasan1"
        Dim Shortcuts9 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtKasan1.Shortcuts = Shortcuts9
        Me.txtKasan1.Size = New System.Drawing.Size(108, 21)
        Me.txtKasan1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan1.TabIndex = 126
        Me.txtKasan1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasan1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasan1.Value = Nothing
        '
        'txtKasan4
        '
        Me.txtKasan4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasan4.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKasan4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasan4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan4.Location = New System.Drawing.Point(491, 1030)
        Me.txtKasan4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasan4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasan4.Name = "txtKasan4"
        Dim Shortcuts10 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtKasan4.Shortcuts = Shortcuts10
        Me.txtKasan4.Size = New System.Drawing.Size(108, 21)
        Me.txtKasan4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan4.TabIndex = 129
        Me.txtKasan4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasan4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasan4.Value = Nothing
        '
        'txtKasan5
        '
        Me.txtKasan5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasan5.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKasan5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasan5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan5.Location = New System.Drawing.Point(602, 1030)
        Me.txtKasan5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasan5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasan5.Name = "txtKasan5"
        Dim Shortcuts11 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtKasan5.Shortcuts = Shortcuts11
        Me.txtKasan5.Size = New System.Drawing.Size(108, 21)
        Me.txtKasan5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan5.TabIndex = 130
        Me.txtKasan5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasan5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasan5.Value = Nothing
        '
        'txtKasan3
        '
        Me.txtKasan3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasan3.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKasan3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasan3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasan3.Location = New System.Drawing.Point(380, 1030)
        Me.txtKasan3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasan3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasan3.Name = "txtKasan3"
        Dim Shortcuts12 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtKasan3.Shortcuts = Shortcuts12
        Me.txtKasan3.Size = New System.Drawing.Size(108, 21)
        Me.txtKasan3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasan3.TabIndex = 128
        Me.txtKasan3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasan3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasan3.Value = Nothing
        '
        'txtSpace2Kin6
        '
        Me.txtSpace2Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace2Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace2Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtSpace2Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpace2Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace2Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpace2Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace2Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace2Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace2Kin6.Location = New System.Drawing.Point(713, 1006)
        Me.txtSpace2Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace2Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace2Kin6.Name = "txtSpace2Kin6"
        Me.txtSpace2Kin6.ReadOnly = True
        Dim Shortcuts13 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtSpace2Kin6.Shortcuts = Shortcuts13
        Me.txtSpace2Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace2Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin6.TabIndex = 686
        Me.txtSpace2Kin6.TabStop = False
        Me.txtSpace2Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace2Kin6.Value = Nothing
        '
        'txtSpace1Kin6
        '
        Me.txtSpace1Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace1Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace1Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtSpace1Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpace1Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace1Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpace1Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace1Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace1Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace1Kin6.Location = New System.Drawing.Point(713, 982)
        Me.txtSpace1Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace1Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace1Kin6.Name = "txtSpace1Kin6"
        Me.txtSpace1Kin6.ReadOnly = True
        Dim Shortcuts14 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtSpace1Kin6.Shortcuts = Shortcuts14
        Me.txtSpace1Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin6.TabIndex = 685
        Me.txtSpace1Kin6.TabStop = False
        Me.txtSpace1Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace1Kin6.Value = Nothing
        '
        'txtEntaiKin1_6
        '
        Me.txtEntaiKin1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEntaiKin1_6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin1_6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtEntaiKin1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEntaiKin1_6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEntaiKin1_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtEntaiKin1_6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtEntaiKin1_6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin1_6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtEntaiKin1_6.Location = New System.Drawing.Point(713, 958)
        Me.txtEntaiKin1_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin1_6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin1_6.Name = "txtEntaiKin1_6"
        Me.txtEntaiKin1_6.ReadOnly = True
        Dim Shortcuts15 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.DoubleClickActivate, GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.RejectChanges})
        Me.txtEntaiKin1_6.Shortcuts = Shortcuts15
        Me.txtEntaiKin1_6.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin1_6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_6.TabIndex = 684
        Me.txtEntaiKin1_6.TabStop = False
        Me.txtEntaiKin1_6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEntaiKin1_6.Value = Nothing
        '
        'txtRishizei6
        '
        Me.txtRishizei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRishizei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRishizei6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtRishizei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRishizei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRishizei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRishizei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRishizei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRishizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRishizei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRishizei6.Location = New System.Drawing.Point(713, 934)
        Me.txtRishizei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
