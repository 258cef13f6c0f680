Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtTotalYokukiKurikoshiGaku
        '
        Me.txtTotalYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYokukiKurikoshiGaku.Name = "txtTotalYokukiKurikoshiGaku"
        Me.txtTotalYokukiKurikoshiGaku.ReadOnly = True
        Me.txtTotalYokukiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalYokukiKurikoshiGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalYokukiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGaku.TabIndex = 0
        Me.txtTotalYokukiKurikoshiGaku.TabStop = False
        Me.txtTotalYokukiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalYokukiKurikoshiGaku.Value = Nothing
        '
        'txtYokukiKurikoshiGaku10
        '
        Me.txtYokukiKurikoshiGaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku10.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku10.Location = New System.Drawing.Point(690, 437)
        Me.txtYokukiKurikoshiGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku10.Name = "txtYokukiKurikoshiGaku10"
        Me.txtYokukiKurikoshiGaku10.ReadOnly = True
        Me.txtYokukiKurikoshiGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku10.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku10.TabIndex = 0
        Me.txtYokukiKurikoshiGaku10.TabStop = False
        Me.txtYokukiKurikoshiGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku10.Value = Nothing
        '
        'txtYokukiKurikoshiGaku09
        '
        Me.txtYokukiKurikoshiGaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku09.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku09.Location = New System.Drawing.Point(690, 390)
        Me.txtYokukiKurikoshiGaku09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku09.Name = "txtYokukiKurikoshiGaku09"
        Me.txtYokukiKurikoshiGaku09.ReadOnly = True
        Me.txtYokukiKurikoshiGaku09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku09.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku09.TabIndex = 0
        Me.txtYokukiKurikoshiGaku09.TabStop = False
        Me.txtYokukiKurikoshiGaku09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku09.Value = Nothing
        '
        'txtYokukiKurikoshiGaku08
        '
        Me.txtYokukiKurikoshiGaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku08.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku08.Location = New System.Drawing.Point(690, 343)
        Me.txtYokukiKurikoshiGaku08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku08.Name = "txtYokukiKurikoshiGaku08"
        Me.txtYokukiKurikoshiGaku08.ReadOnly = True
        Me.txtYokukiKurikoshiGaku08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku08.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku08.TabIndex = 0
        Me.txtYokukiKurikoshiGaku08.TabStop = False
        Me.txtYokukiKurikoshiGaku08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku08.Value = Nothing
        '
        'txtYokukiKurikoshiGaku05
        '
        Me.txtYokukiKurikoshiGaku05.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku05.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku05.Location = New System.Drawing.Point(690, 202)
        Me.txtYokukiKurikoshiGaku05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku05.Name = "txtYokukiKurikoshiGaku05"
        Me.txtYokukiKurikoshiGaku05.ReadOnly = True
        Me.txtYokukiKurikoshiGaku05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku05.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku05.TabIndex = 0
        Me.txtYokukiKurikoshiGaku05.TabStop = False
        Me.txtYokukiKurikoshiGaku05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku05.Value = Nothing
        '
        'txtYokukiKurikoshiGaku06
        '
        Me.txtYokukiKurikoshiGaku06.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku06.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku06.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku06.Location = New System.Drawing.Point(690, 249)
        Me.txtYokukiKurikoshiGaku06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku06.Name = "txtYokukiKurikoshiGaku06"
        Me.txtYokukiKurikoshiGaku06.ReadOnly = True
        Me.txtYokukiKurikoshiGaku06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku06.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku06.TabIndex = 0
        Me.txtYokukiKurikoshiGaku06.TabStop = False
        Me.txtYokukiKurikoshiGaku06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku06.Value = Nothing
        '
        'txtYokukiKurikoshiGaku07
        '
        Me.txtYokukiKurikoshiGaku07.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku07.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku07.Location = New System.Drawing.Point(690, 296)
        Me.txtYokukiKurikoshiGaku07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku07.Name = "txtYokukiKurikoshiGaku07"
        Me.txtYokukiKurikoshiGaku07.ReadOnly = True
        Me.txtYokukiKurikoshiGaku07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku07.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku07.TabIndex = 0
        Me.txtYokukiKurikoshiGaku07.TabStop = False
        Me.txtYokukiKurikoshiGaku07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku07.Value = Nothing
        '
        'txtYokukiKurikoshiGaku02
        '
        Me.txtYokukiKurikoshiGaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku02.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku02.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku02.Location = New System.Drawing.Point(690, 62)
        Me.txtYokukiKurikoshiGaku02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku02.Name = "txtYokukiKurikoshiGaku02"
        Me.txtYokukiKurikoshiGaku02.ReadOnly = True
        Me.txtYokukiKurikoshiGaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku02.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku02.TabIndex = 0
        Me.txtYokukiKurikoshiGaku02.TabStop = False
        Me.txtYokukiKurikoshiGaku02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku02.Value = Nothing
        '
        'txtYokukiKurikoshiGaku03
        '
        Me.txtYokukiKurikoshiGaku03.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku03.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku03.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku03.Location = New System.Drawing.Point(690, 108)
        Me.txtYokukiKurikoshiGaku03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku03.Name = "txtYokukiKurikoshiGaku03"
        Me.txtYokukiKurikoshiGaku03.ReadOnly = True
        Me.txtYokukiKurikoshiGaku03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku03.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku03.TabIndex = 0
        Me.txtYokukiKurikoshiGaku03.TabStop = False
        Me.txtYokukiKurikoshiGaku03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku03.Value = Nothing
        '
        'txtYokukiKurikoshiGaku04
        '
        Me.txtYokukiKurikoshiGaku04.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku04.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokukiKurikoshiGaku04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiGaku04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku04.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiGaku04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtYokukiKurikoshiGaku04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku04.Location = New System.Drawing.Point(690, 154)
        Me.txtYokukiKurikoshiGaku04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku04.Name = "txtYokukiKurikoshiGaku04"
        Me.txtYokukiKurikoshiGaku04.ReadOnly = True
        Me.txtYokukiKurikoshiGaku04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku04.Size = New System.Drawing.Size(114, 20)
        Me.txtYokukiKurikoshiGaku04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku04.TabIndex = 0
        Me.txtYokukiKurikoshiGaku04.TabStop = False
        Me.txtYokukiKurikoshiGaku04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku04.Value = Nothing
        '
        'txtTokiKojoGaku01
        '
        Me.txtTokiKojoGaku01.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku01.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiKojoGaku01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku01.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku01.Location = New System.Drawing.Point(565, 16)
        Me.txtTokiKojoGaku01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku01.Name = "txtTokiKojoGaku01"
        Me.txtTokiKojoGaku01.ReadOnly = True
        Me.txtTokiKojoGaku01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku01.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku01.TabIndex = 0
        Me.txtTokiKojoGaku01.TabStop = False
        Me.txtTokiKojoGaku01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku01.Value = Nothing
        '
        'txtTotalTokiKojoGaku
        '
        Me.txtTotalTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalTokiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTotalTokiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalTokiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalTokiKojoGaku.Location = New System.Drawing.Point(565, 674)
        Me.txtTotalTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalTokiKojoGaku.Name = "txtTotalTokiKojoGaku"
        Me.txtTotalTokiKojoGaku.ReadOnly = True
        Me.txtTotalTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalTokiKojoGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTokiKojoGaku.TabIndex = 0
        Me.txtTotalTokiKojoGaku.TabStop = False
        Me.txtTotalTokiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalTokiKojoGaku.Value = Nothing
        '
        'txtTokiKojoGaku10
        '
        Me.txtTokiKojoGaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiKojoGaku10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku10.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku10.Location = New System.Drawing.Point(565, 437)
        Me.txtTokiKojoGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku10.Name = "txtTokiKojoGaku10"
        Me.txtTokiKojoGaku10.ReadOnly = True
        Me.txtTokiKojoGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku10.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku10.TabIndex = 0
        Me.txtTokiKojoGaku10.TabStop = False
        Me.txtTokiKojoGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku10.Value = Nothing
        '
        'txtTokiKojoGaku09
        '
        Me.txtTokiKojoGaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiKojoGaku09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku09.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku09.Location = New System.Drawing.Point(565, 390)
        Me.txtTokiKojoGaku09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku09.Name = "txtTokiKojoGaku09"
        Me.txtTokiKojoGaku09.ReadOnly = True

    End Sub

End Class
