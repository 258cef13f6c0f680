Partial Public Class frmHtsB16x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtTokiSonkinNinyoGaku5.MaxValue = 99999999999D
        Me.txtTokiSonkinNinyoGaku5.MinValue = -99999999999D
        Me.txtTokiSonkinNinyoGaku5.Name = "txtTokiSonkinNinyoGaku5"
        Me.txtTokiSonkinNinyoGaku5.ReadOnly = True
        Me.txtTokiSonkinNinyoGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinNinyoGaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinNinyoGaku5.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku5.TabIndex = 62
        Me.txtTokiSonkinNinyoGaku5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinNinyoGaku5.Value = Nothing
        '
        'txtTokiSonkinNinyoGaku4
        '
        Me.txtTokiSonkinNinyoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinNinyoGaku4.CalculateValue = 0D
        Me.txtTokiSonkinNinyoGaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinNinyoGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinNinyoGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku4.Location = New System.Drawing.Point(497, 610)
        Me.txtTokiSonkinNinyoGaku4.MaxValue = 99999999999D
        Me.txtTokiSonkinNinyoGaku4.MinValue = -99999999999D
        Me.txtTokiSonkinNinyoGaku4.Name = "txtTokiSonkinNinyoGaku4"
        Me.txtTokiSonkinNinyoGaku4.ReadOnly = True
        Me.txtTokiSonkinNinyoGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinNinyoGaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinNinyoGaku4.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku4.TabIndex = 49
        Me.txtTokiSonkinNinyoGaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinNinyoGaku4.Value = Nothing
        '
        'txtTokiSonkinNinyoGaku2
        '
        Me.txtTokiSonkinNinyoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinNinyoGaku2.CalculateValue = 0D
        Me.txtTokiSonkinNinyoGaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku2.Location = New System.Drawing.Point(275, 610)
        Me.txtTokiSonkinNinyoGaku2.MaxValue = 99999999999D
        Me.txtTokiSonkinNinyoGaku2.MinValue = -99999999999D
        Me.txtTokiSonkinNinyoGaku2.Name = "txtTokiSonkinNinyoGaku2"
        Me.txtTokiSonkinNinyoGaku2.ReadOnly = True
        Me.txtTokiSonkinNinyoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinNinyoGaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinNinyoGaku2.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku2.TabIndex = 23
        Me.txtTokiSonkinNinyoGaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinNinyoGaku2.Value = Nothing
        '
        'txtTokiSonkinNinyoGaku3
        '
        Me.txtTokiSonkinNinyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinNinyoGaku3.CalculateValue = 0D
        Me.txtTokiSonkinNinyoGaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinNinyoGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinNinyoGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku3.Location = New System.Drawing.Point(386, 610)
        Me.txtTokiSonkinNinyoGaku3.MaxValue = 99999999999D
        Me.txtTokiSonkinNinyoGaku3.MinValue = -99999999999D
        Me.txtTokiSonkinNinyoGaku3.Name = "txtTokiSonkinNinyoGaku3"
        Me.txtTokiSonkinNinyoGaku3.ReadOnly = True
        Me.txtTokiSonkinNinyoGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinNinyoGaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinNinyoGaku3.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku3.TabIndex = 36
        Me.txtTokiSonkinNinyoGaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinNinyoGaku3.Value = Nothing
        '
        'txtTokiSonkinNinyoGaku1
        '
        Me.txtTokiSonkinNinyoGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinNinyoGaku1.CalculateValue = 0D
        Me.txtTokiSonkinNinyoGaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinNinyoGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinNinyoGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku1.Location = New System.Drawing.Point(164, 610)
        Me.txtTokiSonkinNinyoGaku1.MaxValue = 99999999999D
        Me.txtTokiSonkinNinyoGaku1.MinValue = -99999999999D
        Me.txtTokiSonkinNinyoGaku1.Name = "txtTokiSonkinNinyoGaku1"
        Me.txtTokiSonkinNinyoGaku1.ReadOnly = True
        Me.txtTokiSonkinNinyoGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinNinyoGaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinNinyoGaku1.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku1.TabIndex = 10
        Me.txtTokiSonkinNinyoGaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinNinyoGaku1.Value = Nothing
        '
        'txtZenkiKurikoshi6
        '
        Me.txtZenkiKurikoshi6.CalculateValue = 0D
        Me.txtZenkiKurikoshi6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZenkiKurikoshi6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshi6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi6.Location = New System.Drawing.Point(719, 538)
        Me.txtZenkiKurikoshi6.MaxValue = 99999999999D
        Me.txtZenkiKurikoshi6.MinValue = -99999999999D
        Me.txtZenkiKurikoshi6.Name = "txtZenkiKurikoshi6"
        Me.txtZenkiKurikoshi6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshi6.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiKurikoshi6.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi6.TabIndex = 72
        Me.txtZenkiKurikoshi6.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZenkiKurikoshi6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZenkiKurikoshi6.Value = Nothing
        '
        'txtZenkiKurikoshi5
        '
        Me.txtZenkiKurikoshi5.CalculateValue = 0D
        Me.txtZenkiKurikoshi5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZenkiKurikoshi5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshi5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi5.Location = New System.Drawing.Point(608, 538)
        Me.txtZenkiKurikoshi5.MaxValue = 99999999999D
        Me.txtZenkiKurikoshi5.MinValue = -99999999999D
        Me.txtZenkiKurikoshi5.Name = "txtZenkiKurikoshi5"
        Me.txtZenkiKurikoshi5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshi5.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiKurikoshi5.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi5.TabIndex = 61
        Me.txtZenkiKurikoshi5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZenkiKurikoshi5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZenkiKurikoshi5.Value = Nothing
        '
        'txtZenkiKurikoshi4
        '
        Me.txtZenkiKurikoshi4.CalculateValue = 0D
        Me.txtZenkiKurikoshi4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZenkiKurikoshi4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshi4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi4.Location = New System.Drawing.Point(497, 538)
        Me.txtZenkiKurikoshi4.MaxValue = 99999999999D
        Me.txtZenkiKurikoshi4.MinValue = -99999999999D
        Me.txtZenkiKurikoshi4.Name = "txtZenkiKurikoshi4"
        Me.txtZenkiKurikoshi4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshi4.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiKurikoshi4.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi4.TabIndex = 48
        Me.txtZenkiKurikoshi4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZenkiKurikoshi4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZenkiKurikoshi4.Value = Nothing
        '
        'txtZenkiKurikoshi3
        '
        Me.txtZenkiKurikoshi3.CalculateValue = 0D
        Me.txtZenkiKurikoshi3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZenkiKurikoshi3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshi3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi3.Location = New System.Drawing.Point(386, 538)
        Me.txtZenkiKurikoshi3.MaxValue = 99999999999D
        Me.txtZenkiKurikoshi3.MinValue = -99999999999D
        Me.txtZenkiKurikoshi3.Name = "txtZenkiKurikoshi3"
        Me.txtZenkiKurikoshi3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshi3.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiKurikoshi3.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi3.TabIndex = 35
        Me.txtZenkiKurikoshi3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZenkiKurikoshi3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZenkiKurikoshi3.Value = Nothing
        '
        'txtZenkiKurikoshi2
        '
        Me.txtZenkiKurikoshi2.CalculateValue = 0D
        Me.txtZenkiKurikoshi2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZenkiKurikoshi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshi2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi2.Location = New System.Drawing.Point(275, 538)
        Me.txtZenkiKurikoshi2.MaxValue = 99999999999D
        Me.txtZenkiKurikoshi2.MinValue = -99999999999D
        Me.txtZenkiKurikoshi2.Name = "txtZenkiKurikoshi2"
        Me.txtZenkiKurikoshi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshi2.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiKurikoshi2.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi2.TabIndex = 22
        Me.txtZenkiKurikoshi2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZenkiKurikoshi2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZenkiKurikoshi2.Value = Nothing
        '
        'txtZenkiKurikoshi1
        '
        Me.txtZenkiKurikoshi1.CalculateValue = 0D
        Me.txtZenkiKurikoshi1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZenkiKurikoshi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshi1.Location = New System.Drawing.Point(164, 538)
        Me.txtZenkiKurikoshi1.MaxValue = 99999999999D
        Me.txtZenkiKurikoshi1.MinValue = -99999999999D
        Me.txtZenkiKurikoshi1.Name = "txtZenkiKurikoshi1"
        Me.txtZenkiKurikoshi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshi1.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiKurikoshi1.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshi1.TabIndex = 9
        Me.txtZenkiKurikoshi1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZenkiKurikoshi1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZenkiKurikoshi1.Value = Nothing
        '
        'txtSonkinSannyuGendoChokaGaku6
        '
        Me.txtSonkinSannyuGendoChokaGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinSannyuGendoChokaGaku6.CalculateValue = 0D
        Me.txtSonkinSannyuGendoChokaGaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinSannyuGendoChokaGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuGendoChokaGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku6.Location = New System.Drawing.Point(719, 466)
        Me.txtSonkinSannyuGendoChokaGaku6.MaxValue = 99999999999D
        Me.txtSonkinSannyuGendoChokaGaku6.MinValue = -99999999999D
        Me.txtSonkinSannyuGendoChokaGaku6.Name = "txtSonkinSannyuGendoChokaGaku6"
        Me.txtSonkinSannyuGendoChokaGaku6.ReadOnly = True
        Me.txtSonkinSannyuGendoChokaGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinSannyuGendoChokaGaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinSannyuGendoChokaGaku6.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku6.TabIndex = 71
        Me.txtSonkinSannyuGendoChokaGaku6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinSannyuGendoChokaGaku6.Value = Nothing
        '
        'txtSonkinSannyuGendoChokaGaku5
        '
        Me.txtSonkinSannyuGendoChokaGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinSannyuGendoChokaGaku5.CalculateValue = 0D
        Me.txtSonkinSannyuGendoChokaGaku5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinSannyuGendoChokaGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuGendoChokaGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku5.Location = New System.Drawing.Point(608, 466)
        Me.txtSonkinSannyuGendoChokaGaku5.MaxValue = 99999999999D
        Me.txtSonkinSannyuGendoChokaGaku5.MinValue = -99999999999D
        Me.txtSonkinSannyuGendoChokaGaku5.Name = "txtSonkinSannyuGendoChokaGaku5"
        Me.txtSonkinSannyuGendoChokaGaku5.ReadOnly = True
        Me.txtSonkinSannyuGendoChokaGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinSannyuGendoChokaGaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinSannyuGendoChokaGaku5.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku5.TabIndex = 60
        Me.txtSonkinSannyuGendoChokaGaku5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinSannyuGendoChokaGaku5.Value = Nothing
        '
        'txtSonkinSannyuGendoChokaGaku4
        '
        Me.txtSonkinSannyuGendoChokaGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinSannyuGendoChokaGaku4.CalculateValue = 0D
        Me.txtSonkinSannyuGendoChokaGaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinSannyuGendoChokaGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuGendoChokaGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku4.Location = New System.Drawing.Point(497, 466)
        Me.txtSonkinSannyuGendoChokaGaku4.MaxValue = 99999999999D
        Me.txtSonkinSannyuGendoChokaGaku4.MinValue = -99999999999D
        Me.txtSonkinSannyuGendoChokaGaku4.Name = "txtSonkinSannyuGendoChokaGaku4"
        Me.txtSonkinSannyuGendoChokaGaku4.ReadOnly = True
        Me.txtSonkinSannyuGendoChokaGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinSannyuGendoChokaGaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinSannyuGendoChokaGaku4.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku4.TabIndex = 47
        Me.txtSonkinSannyuGendoChokaGaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinSannyuGendoChokaGaku4.Value = Nothing
        '
        'txtSonkinSannyuGendoChokaGaku2
        '
        Me.txtSonkinSannyuGendoChokaGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinSannyuGendoChokaGaku2.CalculateValue = 0D
        Me.txtSonkinSannyuGendoChokaGaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinSannyuGendoChokaGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinSannyuGendoChokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinSannyuGendoChokaGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinSannyuGendoChokaGaku2.Location = New System.Drawing.Point(275, 466)
        Me.txtSonkinSannyuGendoChokaGaku2.MaxValue = 99999999999D
        Me.txtSonkinSannyuGendoChokaGaku2.MinValue = -99999999999D
        Me.txtSonkinSannyuGendoChokaGaku2.Name = "txtSonkinSannyuGendoChokaGaku2"
    End Sub

End Class
