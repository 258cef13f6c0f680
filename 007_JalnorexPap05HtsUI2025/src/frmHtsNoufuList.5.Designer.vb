Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。
        'コード エディタを使って変更しないでください。
        Me.txtShohizei2.TabIndex = 10
        Me.txtShohizei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShohizei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei2.Value = Nothing
        '
        'txtSpace
        '
        Me.txtSpace.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtSpace.HighlightText = True
        Me.txtSpace.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSpace.Location = New System.Drawing.Point(6, 731)
        Me.txtSpace.MaxLength = 16
        Me.txtSpace.Name = "txtSpace"
        Me.txtSpace.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtSpace.Size = New System.Drawing.Size(119, 21)
        Me.txtSpace.TabIndex = 18
        Me.txtSpace.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSpaceKingaku5
        '
        Me.txtSpaceKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpaceKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpaceKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtSpaceKingaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpaceKingaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpaceKingaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpaceKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpaceKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpaceKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtSpaceKingaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSpaceKingaku5.Location = New System.Drawing.Point(595, 731)
        Me.txtSpaceKingaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpaceKingaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpaceKingaku5.Name = "txtSpaceKingaku5"
        Me.txtSpaceKingaku5.ReadOnly = True
        Me.txtSpaceKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtSpaceKingaku5.Size = New System.Drawing.Size(111, 21)
        Me.txtSpaceKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpaceKingaku5.TabIndex = 0
        Me.txtSpaceKingaku5.TabStop = False
        Me.txtSpaceKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpaceKingaku5.Value = Nothing
        '
        'txtSpaceKingaku1
        '
        Me.txtSpaceKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpaceKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpaceKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtSpaceKingaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpaceKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpaceKingaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpaceKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpaceKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpaceKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtSpaceKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSpaceKingaku1.Location = New System.Drawing.Point(131, 731)
        Me.txtSpaceKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpaceKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpaceKingaku1.Name = "txtSpaceKingaku1"
        Me.txtSpaceKingaku1.ReadOnly = True
        Me.txtSpaceKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtSpaceKingaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtSpaceKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpaceKingaku1.TabIndex = 0
        Me.txtSpaceKingaku1.TabStop = False
        Me.txtSpaceKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpaceKingaku1.Value = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HRIZONTAL
        Me.JalnorexLine48.Location = New System.Drawing.Point(3, 761)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine48.TabIndex = 2127
        Me.JalnorexLine48.TabStop = False
        '
        'txtShohizeiTou6
        '
        Me.txtShohizeiTou6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiTou6.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizeiTou6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizeiTou6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizeiTou6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizeiTou6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizeiTou6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeiTou6.Location = New System.Drawing.Point(711, 690)
        Me.txtShohizeiTou6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizeiTou6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizeiTou6.Name = "txtShohizeiTou6"
        Me.txtShohizeiTou6.ReadOnly = True
        Me.txtShohizeiTou6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizeiTou6.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizeiTou6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou6.TabIndex = 0
        Me.txtShohizeiTou6.TabStop = False
        Me.txtShohizeiTou6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeiTou6.Value = Nothing
        '
        'txtShohizeiTou5
        '
        Me.txtShohizeiTou5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiTou5.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizeiTou5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizeiTou5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizeiTou5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizeiTou5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizeiTou5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeiTou5.Location = New System.Drawing.Point(595, 690)
        Me.txtShohizeiTou5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizeiTou5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizeiTou5.Name = "txtShohizeiTou5"
        Me.txtShohizeiTou5.ReadOnly = True
        Me.txtShohizeiTou5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizeiTou5.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizeiTou5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou5.TabIndex = 0
        Me.txtShohizeiTou5.TabStop = False
        Me.txtShohizeiTou5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeiTou5.Value = Nothing
        '
        'txtShohizeiTou3
        '
        Me.txtShohizeiTou3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiTou3.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizeiTou3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizeiTou3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizeiTou3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizeiTou3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizeiTou3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeiTou3.Location = New System.Drawing.Point(363, 690)
        Me.txtShohizeiTou3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizeiTou3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizeiTou3.Name = "txtShohizeiTou3"
        Me.txtShohizeiTou3.ReadOnly = True
        Me.txtShohizeiTou3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizeiTou3.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizeiTou3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou3.TabIndex = 0
        Me.txtShohizeiTou3.TabStop = False
        Me.txtShohizeiTou3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeiTou3.Value = Nothing
        '
        'txtShohizeiTou2
        '
        Me.txtShohizeiTou2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiTou2.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizeiTou2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizeiTou2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizeiTou2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizeiTou2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizeiTou2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeiTou2.Location = New System.Drawing.Point(247, 690)
        Me.txtShohizeiTou2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizeiTou2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizeiTou2.Name = "txtShohizeiTou2"
        Me.txtShohizeiTou2.ReadOnly = True
        Me.txtShohizeiTou2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizeiTou2.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizeiTou2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou2.TabIndex = 0
        Me.txtShohizeiTou2.TabStop = False
        Me.txtShohizeiTou2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeiTou2.Value = Nothing
        '
        'txtShohizeiTou1
        '
        Me.txtShohizeiTou1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiTou1.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizeiTou1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizeiTou1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizeiTou1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizeiTou1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizeiTou1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeiTou1.Location = New System.Drawing.Point(131, 690)
        Me.txtShohizeiTou1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizeiTou1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizeiTou1.Name = "txtShohizeiTou1"
        Me.txtShohizeiTou1.ReadOnly = True
        Me.txtShohizeiTou1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizeiTou1.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizeiTou1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou1.TabIndex = 0
        Me.txtShohizeiTou1.TabStop = False
        Me.txtShohizeiTou1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeiTou1.Value = Nothing
        '
        'lblShohizeiTou
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblShohizeiTou.Appearance = Appearance47
        Me.lblShohizeiTou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiTou.JustifyFull = True
        Me.lblShohizeiTou.JustifyPaddingLeft = 5
        Me.lblShohizeiTou.JustifyPaddingRight = 5
        Me.lblShohizeiTou.Location = New System.Drawing.Point(3, 680)
        Me.lblShohizeiTou.Name = "lblShohizeiTou"
        Me.lblShohizeiTou.Size = New System.Drawing.Size(125, 40)
        Me.lblShohizeiTou.TabIndex = 2120
        Me.lblShohizeiTou.Text = "消費税等"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HRIZONTAL
        Me.JalnorexLine42.Location = New System.Drawing.Point(3, 720)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine42.TabIndex = 2119
        Me.JalnorexLine42.TabStop = False
        '
        'txtTihoShohizei5
        '
        Me.txtTihoShohizei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTihoShohizei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTihoShohizei5.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtTihoShohizei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTihoShohizei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTihoShohizei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTihoShohizei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTihoShohizei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTihoShohizei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTihoShohizei5.Location = New System.Drawing.Point(595, 654)
        Me.txtTihoShohizei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTihoShohizei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTihoShohizei5.Name = "txtTihoShohizei5"
        Me.txtTihoShohizei5.ReadOnly = True
        Me.txtTihoShohizei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtTihoShohizei5.Size = New System.Drawing.Size(111, 21)
        Me.txtTihoShohizei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei5.TabIndex = 0
        Me.txtTihoShohizei5.TabStop = False
        Me.txtTihoShohizei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTihoShohizei5.Value = Nothing
        '
        'txtShohizei5
        '
        Me.txtShohizei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei5.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizei5.Location = New System.Drawing.Point(595, 624)
        Me.txtShohizei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizei5.Name = "txtShohizei5"
        Me.txtShohizei5.ReadOnly = True
        Me.txtShohizei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizei5.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei5.TabIndex = 0
        Me.txtShohizei5.TabStop = False
        Me.txtShohizei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei5.Value = Nothing
        '
        'txtTihoShohizei1
        '
        Me.txtTihoShohizei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTihoShohizei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTihoShohizei1.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtTihoShohizei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTihoShohizei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTihoShohizei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTihoShohizei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTihoShohizei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTihoShohizei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTihoShohizei1.Location = New System.Drawing.Point(131, 654)
        Me.txtTihoShohizei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTihoShohizei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTihoShohizei1.Name = "txtTihoShohizei1"
        Me.txtTihoShohizei1.ReadOnly = True
        Me.txtTihoShohizei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtTihoShohizei1.Size = New System.Drawing.Size(111, 21)
        Me.txtTihoShohizei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei1.TabIndex = 0
        Me.txtTihoShohizei1.TabStop = False
        Me.txtTihoShohizei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTihoShohizei1.Value = Nothing
        '
        'lblTihoShohizei
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblTihoShohizei.Appearance = Appearance48
        Me.lblTihoShohizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTihoShohizei.JustifyFull = True
        Me.lblTihoShohizei.JustifyPaddingLeft = 5
        Me.lblTihoShohizei.JustifyPaddingRight = 5
        Me.lblTihoShohizei.Location = New System.Drawing.Point(18, 650)
        Me.lblTihoShohizei.Name = "lblTihoShohizei"
        Me.lblTihoShohizei.Size = New System.Drawing.Size(110, 29)
        Me.lblTihoShohizei.TabIndex = 2104
        Me.lblTihoShohizei.Text = "地方消費税"
        '
        'txtShohizei1
        '
        Me.txtShohizei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei1.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShohizei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizei1.Location = New System.Drawing.Point(131, 624)
        Me.txtShohizei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizei1.Name = "txtShohizei1"
        Me.txtShohizei1.ReadOnly = True
        Me.txtShohizei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ProcessTab, GrapeCity.Win.Input.KeyActions.ProcessShiftTab})
        Me.txtShohizei1.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei1.TabIndex = 1
        Me.txtShohizei1.TabStop = False
        Me.txtShohizei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei1.Value = Nothing
        '
        'lblShohizei
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblShohizei.Appearance = Appearance49
        Me.lblShohizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizei.JustifyFull = True
        Me.lblShohizei.JustifyPaddingLeft = 5
        Me.lblShohizei.JustifyPaddingRight = 5
        Me.lblShohizei.Location = New System.Drawing.Point(18, 620)
        Me.lblShohizei.Name = "lblShohizei"
        Me.lblShohizei.Size = New System.Drawing.Size(110, 29)
        Me.lblShohizei.TabIndex = 2099
        Me.lblShohizei.Text = "消費税"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HRIZONTAL
        Me.JalnorexLine44.Location = New System.Drawing.Point(129, 649)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(695, 1)
        Me.JalnorexLine44.TabIndex = 2100
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine45.Location = New System.Drawing.Point(17, 620)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine45.TabIndex = 2098
        Me.JalnorexLine45.TabStop = False
        '
        'txtShokei6
        '
        Me.txtShokei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShokei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei6.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtShokei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShokei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShokei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShokei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShokei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShokei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShokei6.Location = New System.Drawing.Point(711, 597)
        Me.txtShokei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShokei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShokei6.Name = "txtShokei6"
        Me.txtShokei6.ReadOnly = True
    End Sub

End Class
