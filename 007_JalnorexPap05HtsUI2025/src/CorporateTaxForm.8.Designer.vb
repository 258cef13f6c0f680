Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtKuCode8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuCode8.Size = New System.Drawing.Size(21, 21)
        Me.txtKuCode8.TabIndex = 86
        Me.txtKuCode8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKbn8
        '
        Me.txtKbn8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKbn8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbn8.HighlightText = True
        Me.txtKbn8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbn8.Location = New System.Drawing.Point(37, 1132)
        Me.txtKbn8.MaxLength = 8
        Me.txtKbn8.Name = "txtKbn8"
        Me.txtKbn8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbn8.Size = New System.Drawing.Size(69, 21)
        Me.txtKbn8.TabIndex = 85
        Me.txtKbn8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine108.Location = New System.Drawing.Point(33, 1126)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine108.TabIndex = 1981
        Me.JalnorexLine108.TabStop = False
        '
        'txtKintoWarigaku7
        '
        Me.txtKintoWarigaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoWarigaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku7.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtKintoWarigaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintoWarigaku7.Format = New Global.GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku7.Location = New System.Drawing.Point(293, 1102)
        Me.txtKintoWarigaku7.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtKintoWarigaku7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku7.Name = "txtKintoWarigaku7"
        Me.txtKintoWarigaku7.ReadOnly = True
        Me.txtKintoWarigaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku7.Size = New System.Drawing.Size(78, 21)
        Me.txtKintoWarigaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku7.TabIndex = 84
        Me.txtKintoWarigaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKintoWarigaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku7.Value = Nothing
        '
        'txtJugyoinsu7
        '
        Me.txtJugyoinsu7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu7.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtJugyoinsu7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoinsu7.Format = New Global.GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu7.Location = New System.Drawing.Point(194, 1102)
        Me.txtJugyoinsu7.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoinsu7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu7.Name = "txtJugyoinsu7"
        Me.txtJugyoinsu7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoinsu7.Size = New System.Drawing.Size(72, 21)
        Me.txtJugyoinsu7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu7.TabIndex = 83
        Me.txtJugyoinsu7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJugyoinsu7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoinsu7.Value = Nothing
        '
        'txtGetsusu7
        '
        Me.txtGetsusu7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu7.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtGetsusu7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGetsusu7.Format = New Global.GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu7.Location = New System.Drawing.Point(159, 1102)
        Me.txtGetsusu7.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtGetsusu7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu7.Name = "txtGetsusu7"
        Me.txtGetsusu7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGetsusu7.Size = New System.Drawing.Size(21, 21)
        Me.txtGetsusu7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu7.TabIndex = 82
        Me.txtGetsusu7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtGetsusu7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGetsusu7.Value = Nothing
        '
        'txtKuCode7
        '
        Me.txtKuCode7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKuCode7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuCode7.HighlightText = True
        Me.txtKuCode7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKuCode7.Location = New System.Drawing.Point(118, 1102)
        Me.txtKuCode7.MaxLength = 2
        Me.txtKuCode7.Name = "txtKuCode7"
        Me.txtKuCode7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuCode7.Size = New System.Drawing.Size(21, 21)
        Me.txtKuCode7.TabIndex = 81
        Me.txtKuCode7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKbn7
        '
        Me.txtKbn7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKbn7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbn7.HighlightText = True
        Me.txtKbn7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbn7.Location = New System.Drawing.Point(37, 1102)
        Me.txtKbn7.MaxLength = 8
        Me.txtKbn7.Name = "txtKbn7"
        Me.txtKbn7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbn7.Size = New System.Drawing.Size(69, 21)
        Me.txtKbn7.TabIndex = 80
        Me.txtKbn7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine107.Location = New System.Drawing.Point(33, 1097)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine107.TabIndex = 1975
        Me.JalnorexLine107.TabStop = False
        '
        'txtKintoWarigaku6
        '
        Me.txtKintoWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtKintoWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintoWarigaku6.Format = New Global.GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku6.Location = New System.Drawing.Point(293, 1072)
        Me.txtKintoWarigaku6.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtKintoWarigaku6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku6.Name = "txtKintoWarigaku6"
        Me.txtKintoWarigaku6.ReadOnly = True
        Me.txtKintoWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku6.Size = New System.Drawing.Size(78, 21)
        Me.txtKintoWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku6.TabIndex = 79
        Me.txtKintoWarigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKintoWarigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku6.Value = Nothing
        '
        'txtJugyoinsu6
        '
        Me.txtJugyoinsu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu6.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtJugyoinsu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoinsu6.Format = New Global.GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu6.Location = New System.Drawing.Point(194, 1072)
        Me.txtJugyoinsu6.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoinsu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu6.Name = "txtJugyoinsu6"
        Me.txtJugyoinsu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoinsu6.Size = New System.Drawing.Size(72, 21)
        Me.txtJugyoinsu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu6.TabIndex = 78
        Me.txtJugyoinsu6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJugyoinsu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoinsu6.Value = Nothing
        '
        'txtGetsusu6
        '
        Me.txtGetsusu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu6.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtGetsusu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGetsusu6.Format = New Global.GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtGetsusu6.Location = New System.Drawing.Point(159, 1072)
        Me.txtGetsusu6.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtGetsusu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu6.Name = "txtGetsusu6"
        Me.txtGetsusu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGetsusu6.Size = New System.Drawing.Size(21, 21)
        Me.txtGetsusu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu6.TabIndex = 77
        Me.txtGetsusu6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtGetsusu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGetsusu6.Value = Nothing
        '
        'txtKuCode6
        '
        Me.txtKuCode6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKuCode6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuCode6.HighlightText = True
        Me.txtKuCode6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKuCode6.Location = New System.Drawing.Point(118, 1072)
        Me.txtKuCode6.MaxLength = 2
        Me.txtKuCode6.Name = "txtKuCode6"
        Me.txtKuCode6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuCode6.Size = New System.Drawing.Size(21, 21)
        Me.txtKuCode6.TabIndex = 76
        Me.txtKuCode6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKbn6
        '
        Me.txtKbn6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKbn6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbn6.HighlightText = True
        Me.txtKbn6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbn6.Location = New System.Drawing.Point(37, 1072)
        Me.txtKbn6.MaxLength = 8
        Me.txtKbn6.Name = "txtKbn6"
        Me.txtKbn6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbn6.Size = New System.Drawing.Size(69, 21)
        Me.txtKbn6.TabIndex = 75
        Me.txtKbn6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine106.Location = New System.Drawing.Point(33, 1067)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine106.TabIndex = 42
        Me.JalnorexLine106.TabStop = False
        '
        'txtKintoWarigaku5
        '
        Me.txtKintoWarigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoWarigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtKintoWarigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintoWarigaku5.Format = New Global.GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku5.Location = New System.Drawing.Point(293, 1042)
        Me.txtKintoWarigaku5.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtKintoWarigaku5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku5.Name = "txtKintoWarigaku5"
        Me.txtKintoWarigaku5.ReadOnly = True
        Me.txtKintoWarigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku5.Size = New System.Drawing.Size(78, 21)
        Me.txtKintoWarigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku5.TabIndex = 74
        Me.txtKintoWarigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKintoWarigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku5.Value = Nothing
        '
        'txtJugyoinsu5
        '
        Me.txtJugyoinsu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu5.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtJugyoinsu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoinsu5.Format = New Global.GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu5.Location = New System.Drawing.Point(194, 1042)
        Me.txtJugyoinsu5.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoinsu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu5.Name = "txtJugyoinsu5"
        Me.txtJugyoinsu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoinsu5.Size = New System.Drawing.Size(72, 21)
        Me.txtJugyoinsu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu5.TabIndex = 73
        Me.txtJugyoinsu5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJugyoinsu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoinsu5.Value = Nothing
        '
        'txtGetsusu5
        '
        Me.txtGetsusu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu5.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtGetsusu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGetsusu5.Format = New Global.GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu5.Location = New System.Drawing.Point(159, 1042)
        Me.txtGetsusu5.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtGetsusu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu5.Name = "txtGetsusu5"
        Me.txtGetsusu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGetsusu5.Size = New System.Drawing.Size(21, 21)
        Me.txtGetsusu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu5.TabIndex = 72
        Me.txtGetsusu5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtGetsusu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGetsusu5.Value = Nothing
        '
        'txtKuCode5
        '
        Me.txtKuCode5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKuCode5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuCode5.HighlightText = True
        Me.txtKuCode5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKuCode5.Location = New System.Drawing.Point(118, 1042)
        Me.txtKuCode5.MaxLength = 2
        Me.txtKuCode5.Name = "txtKuCode5"
        Me.txtKuCode5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuCode5.Size = New System.Drawing.Size(21, 21)
        Me.txtKuCode5.TabIndex = 71
        Me.txtKuCode5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKbn5
        '
        Me.txtKbn5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKbn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbn5.HighlightText = True
        Me.txtKbn5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbn5.Location = New System.Drawing.Point(37, 1042)
        Me.txtKbn5.MaxLength = 8
        Me.txtKbn5.Name = "txtKbn5"
        Me.txtKbn5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbn5.Size = New System.Drawing.Size(69, 21)
        Me.txtKbn5.TabIndex = 70
        Me.txtKbn5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine105.Location = New System.Drawing.Point(33, 1037)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine105.TabIndex = 1963
        Me.JalnorexLine105.TabStop = False
        '
        'txtKintoWarigaku4
        '
        Me.txtKintoWarigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoWarigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtKintoWarigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintoWarigaku4.Format = New Global.GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtKintoWarigaku4.Location = New System.Drawing.Point(293, 1012)
        Me.txtKintoWarigaku4.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtKintoWarigaku4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku4.Name = "txtKintoWarigaku4"
        Me.txtKintoWarigaku4.ReadOnly = True
        Me.txtKintoWarigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku4.Size = New System.Drawing.Size(78, 21)
        Me.txtKintoWarigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku4.TabIndex = 69
        Me.txtKintoWarigaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKintoWarigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku4.Value = Nothing
        '
        'txtJugyoinsu4
        '
        Me.txtJugyoinsu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu4.ClearAction = GrapeCity.Win.Input.ClearAction.DataClear
        Me.txtJugyoinsu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoinsu4.Format = New Global.GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu4.Location = New System.Drawing.Point(194, 1012)
        Me.txtJugyoinsu4.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoinsu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu4.Name = "txtJugyoinsu4"
        Me.txtJugyoinsu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoinsu4.Size = New System.Drawing.Size(72, 21)
        Me.txtJugyoinsu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu4.TabIndex = 68
        Me.txtJugyoinsu4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJugyoinsu4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoinsu4.Value = Nothing
        '
        'txtGetsusu4
        '
        Me.txtGetsusu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
