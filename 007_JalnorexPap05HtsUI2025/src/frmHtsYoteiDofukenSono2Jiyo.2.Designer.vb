Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtD3NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3NofuJigyoZeiShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(152, 1007)
        Me.txtD3NofuJigyoZeiShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShihonGaku.Name = "txtD3NofuJigyoZeiShihonGaku"
        Me.txtD3NofuJigyoZeiShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShihonGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShihonGaku.TabIndex = 36
        Me.txtD3NofuJigyoZeiShihonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3NofuJigyoZeiShihonGaku.Value = Nothing
        '
        'txtD1ZennenFukakachiwariZeiritsu
        '
        Me.txtD1ZennenFukakachiwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD1ZennenFukakachiwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenFukakachiwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD1ZennenFukakachiwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ZennenFukakachiwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenFukakachiwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD1ZennenFukakachiwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenFukakachiwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ZennenFukakachiwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD1ZennenFukakachiwariZeiritsu.Location = New System.Drawing.Point(304, 205)
        Me.txtD1ZennenFukakachiwariZeiritsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1ZennenFukakachiwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenFukakachiwariZeiritsu.Name = "txtD1ZennenFukakachiwariZeiritsu"
        Me.txtD1ZennenFukakachiwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ZennenFukakachiwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ZennenFukakachiwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenFukakachiwariZeiritsu.TabIndex = 6
        Me.txtD1ZennenFukakachiwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenFukakachiwariZeiritsu.Value = Nothing
        '
        'txtD1ZennenShihonwariZeiritsu
        '
        Me.txtD1ZennenShihonwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD1ZennenShihonwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenShihonwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD1ZennenShihonwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ZennenShihonwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenShihonwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ZennenShihonwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariZeiritsu.Location = New System.Drawing.Point(304, 275)
        Me.txtD1ZennenShihonwariZeiritsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1ZennenShihonwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenShihonwariZeiritsu.Name = "txtD1ZennenShihonwariZeiritsu"
        Me.txtD1ZennenShihonwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ZennenShihonwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ZennenShihonwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariZeiritsu.TabIndex = 10
        Me.txtD1ZennenShihonwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenShihonwariZeiritsu.Value = Nothing
        '
        'txtD3ZennenFukakachiwariZeiritsu
        '
        Me.txtD3ZennenFukakachiwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenFukakachiwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenFukakachiwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenFukakachiwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenFukakachiwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenFukakachiwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenFukakachiwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariZeiritsu.Location = New System.Drawing.Point(304, 555)
        Me.txtD3ZennenFukakachiwariZeiritsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ZennenFukakachiwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenFukakachiwariZeiritsu.Name = "txtD3ZennenFukakachiwariZeiritsu"
        Me.txtD3ZennenFukakachiwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenFukakachiwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ZennenFukakachiwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariZeiritsu.TabIndex = 18
        Me.txtD3ZennenFukakachiwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenFukakachiwariZeiritsu.Value = Nothing
        '
        'txtD3ZennenShihonwariZeiritsu
        '
        Me.txtD3ZennenShihonwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShihonwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShihonwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenShihonwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShihonwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShihonwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD3ZennenShihonwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenShihonwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShihonwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD3ZennenShihonwariZeiritsu.Location = New System.Drawing.Point(304, 625)
        Me.txtD3ZennenShihonwariZeiritsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ZennenShihonwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShihonwariZeiritsu.Name = "txtD3ZennenShihonwariZeiritsu"
        Me.txtD3ZennenShihonwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShihonwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ZennenShihonwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenShihonwariZeiritsu.TabIndex = 22
        Me.txtD3ZennenShihonwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShihonwariZeiritsu.Value = Nothing
        '
        'txtD3ZennenFukakachiwariZeigaku
        '
        Me.txtD3ZennenFukakachiwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ZennenFukakachiwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenFukakachiwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenFukakachiwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenFukakachiwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD3ZennenFukakachiwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariZeigaku.Location = New System.Drawing.Point(394, 555)
        Me.txtD3ZennenFukakachiwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenFukakachiwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenFukakachiwariZeigaku.Name = "txtD3ZennenFukakachiwariZeigaku"
        Me.txtD3ZennenFukakachiwariZeigaku.ReadOnly = True
        Me.txtD3ZennenFukakachiwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenFukakachiwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenFukakachiwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariZeigaku.TabIndex = 19
        Me.txtD3ZennenFukakachiwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenFukakachiwariZeigaku.Value = Nothing
        '
        'txtD3ZennenShihonwariZeigaku
        '
        Me.txtD3ZennenShihonwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ZennenShihonwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShihonwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenShihonwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShihonwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShihonwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenShihonwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD3ZennenShihonwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShihonwariZeigaku.Location = New System.Drawing.Point(394, 625)
        Me.txtD3ZennenShihonwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenShihonwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenShihonwariZeigaku.Name = "txtD3ZennenShihonwariZeigaku"
        Me.txtD3ZennenShihonwariZeigaku.ReadOnly = True
        Me.txtD3ZennenShihonwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShihonwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenShihonwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenShihonwariZeigaku.TabIndex = 23
        Me.txtD3ZennenShihonwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShihonwariZeigaku.Value = Nothing
        '
        'txtD1ZennenFukakachiwariZeigaku
        '
        Me.txtD1ZennenFukakachiwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ZennenFukakachiwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenFukakachiwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD1ZennenFukakachiwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenFukakachiwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenFukakachiwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenFukakachiwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD1ZennenFukakachiwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenFukakachiwariZeigaku.Location = New System.Drawing.Point(394, 205)
        Me.txtD1ZennenFukakachiwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ZennenFukakachiwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ZennenFukakachiwariZeigaku.Name = "txtD1ZennenFukakachiwariZeigaku"
        Me.txtD1ZennenFukakachiwariZeigaku.ReadOnly = True
        Me.txtD1ZennenFukakachiwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ZennenFukakachiwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ZennenFukakachiwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenFukakachiwariZeigaku.TabIndex = 7
        Me.txtD1ZennenFukakachiwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenFukakachiwariZeigaku.Value = Nothing
        '
        'txtD1ZennenShihonwariZeigaku
        '
        Me.txtD1ZennenShihonwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ZennenShihonwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenShihonwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD1ZennenShihonwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenShihonwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD1ZennenShihonwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariZeigaku.Location = New System.Drawing.Point(394, 275)
        Me.txtD1ZennenShihonwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ZennenShihonwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ZennenShihonwariZeigaku.Name = "txtD1ZennenShihonwariZeigaku"
        Me.txtD1ZennenShihonwariZeigaku.ReadOnly = True
        Me.txtD1ZennenShihonwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ZennenShihonwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ZennenShihonwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariZeigaku.TabIndex = 11
        Me.txtD1ZennenShihonwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenShihonwariZeigaku.Value = Nothing
        '
        'txtD1ZennenShihonwariTotal
        '
        Me.txtD1ZennenShihonwariTotal.BackColor = System.Drawing.Color.White
        Me.txtD1ZennenShihonwariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenShihonwariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD1ZennenShihonwariTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ZennenShihonwariTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenShihonwariTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ZennenShihonwariTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariTotal.Location = New System.Drawing.Point(188, 240)
        Me.txtD1ZennenShihonwariTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ZennenShihonwariTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ZennenShihonwariTotal.Name = "txtD1ZennenShihonwariTotal"
        Me.txtD1ZennenShihonwariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ZennenShihonwariTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ZennenShihonwariTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariTotal.TabIndex = 8
        Me.txtD1ZennenShihonwariTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenShihonwariTotal.Value = Nothing
        '
        'txtD3ZennenFukakachiwariTotal
        '
        Me.txtD3ZennenFukakachiwariTotal.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenFukakachiwariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenFukakachiwariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenFukakachiwariTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenFukakachiwariTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenFukakachiwariTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenFukakachiwariTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariTotal.Location = New System.Drawing.Point(188, 520)
        Me.txtD3ZennenFukakachiwariTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenFukakachiwariTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenFukakachiwariTotal.Name = "txtD3ZennenFukakachiwariTotal"
        Me.txtD3ZennenFukakachiwariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenFukakachiwariTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenFukakachiwariTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariTotal.TabIndex = 16
        Me.txtD3ZennenFukakachiwariTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenFukakachiwariTotal.Value = Nothing
        '
        'txtD1ZennenShihonwariKazei
        '
        Me.txtD1ZennenShihonwariKazei.BackColor = System.Drawing.Color.White
        Me.txtD1ZennenShihonwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenShihonwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD1ZennenShihonwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ZennenShihonwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenShihonwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ZennenShihonwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShihonwariKazei.Location = New System.Drawing.Point(188, 275)
        Me.txtD1ZennenShihonwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ZennenShihonwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ZennenShihonwariKazei.Name = "txtD1ZennenShihonwariKazei"
        Me.txtD1ZennenShihonwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ZennenShihonwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ZennenShihonwariKazei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShihonwariKazei.TabIndex = 9
        Me.txtD1ZennenShihonwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenShihonwariKazei.Value = Nothing
        '
        'txtD3ZennenFukakachiwariKazei
        '
        Me.txtD3ZennenFukakachiwariKazei.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenFukakachiwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenFukakachiwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenFukakachiwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenFukakachiwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenFukakachiwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenFukakachiwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenFukakachiwariKazei.Location = New System.Drawing.Point(188, 555)
        Me.txtD3ZennenFukakachiwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenFukakachiwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenFukakachiwariKazei.Name = "txtD3ZennenFukakachiwariKazei"
        Me.txtD3ZennenFukakachiwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenFukakachiwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenFukakachiwariKazei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAlignment.Right, GrapeCity.Win.Input.ButtonPosition.Top, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenFukakachiwariKazei.TabIndex = 17
        Me.txtD3ZennenFukakachiwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenFukakachiwariKazei.Value = Nothing
        '
        'txtD3ZennenShihonwariTotal
        '
        Me.txtD3ZennenShihonwariTotal.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShihonwariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShihonwariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtD3ZennenShihonwariTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShihonwariTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShihonwariTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShihonwariTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ZennenShihonwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShihonwariTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShihonwariTotal.Location = New System.Drawing.Point(188, 590)
        Me.txtD3ZennenShihonwariTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenShihonwariTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenShihonwariTotal.Name = "txtD3ZennenShihonwariTotal"
    End Sub

    Friend WithEvents txtD3NofuJigyoZeiShihonGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ZennenFukakachiwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ZennenShihonwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenFukakachiwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenShihonwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenFukakachiwariZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ZennenShihonwariZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ZennenFukakachiwariZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ZennenShihonwariZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ZennenShihonwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenFukakachiwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ZennenShihonwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenFukakachiwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenShihonwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

End Class
