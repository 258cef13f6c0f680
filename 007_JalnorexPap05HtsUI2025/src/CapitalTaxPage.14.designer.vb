Partial Public Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。 
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtKingaku19a
        '
        Me.txtKingaku19a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku19a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku19a.Name = "txtKingaku19a"
        Me.txtKingaku19a.ReadOnly = True
        Me.txtKingaku19a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku19a.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku19a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19a.TabIndex = 32
        Me.txtKingaku19a.Value = Nothing
        '
        'txtKingaku13b
        '
        Me.txtKingaku13b.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku13b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13b.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku13b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13b.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13b.Location = New System.Drawing.Point(712, 833)
        Me.txtKingaku13b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku13b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku13b.Name = "txtKingaku13b"
        Me.txtKingaku13b.ReadOnly = True
        Me.txtKingaku13b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku13b.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku13b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13b.TabIndex = 27
        Me.txtKingaku13b.Value = Nothing
        '
        'txtKingaku13a
        '
        Me.txtKingaku13a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku13a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13a.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku13a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13a.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13a.Location = New System.Drawing.Point(712, 817)
        Me.txtKingaku13a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku13a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku13a.Name = "txtKingaku13a"
        Me.txtKingaku13a.ReadOnly = True
        Me.txtKingaku13a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku13a.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku13a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13a.TabIndex = 26
        Me.txtKingaku13a.Value = Nothing
        '
        'txtZeigaku52
        '
        Me.txtZeigaku52.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku52.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku52.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku52.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku52.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku52.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku52.Location = New System.Drawing.Point(140, 1015)
        Me.txtZeigaku52.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku52.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku52.Name = "txtZeigaku52"
        Me.txtZeigaku52.ReadOnly = True
        Me.txtZeigaku52.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku52.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku52.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku52.TabIndex = 56
        Me.txtZeigaku52.Value = Nothing
        '
        'txtZeigaku51
        '
        Me.txtZeigaku51.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku51.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku51.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku51.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku51.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku51.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku51.Location = New System.Drawing.Point(392, 983)
        Me.txtZeigaku51.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku51.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku51.Name = "txtZeigaku51"
        Me.txtZeigaku51.ReadOnly = True
        Me.txtZeigaku51.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku51.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku51.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku51.TabIndex = 55
        Me.txtZeigaku51.Value = Nothing
        '
        'txtZeigaku50
        '
        Me.txtZeigaku50.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku50.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku50.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku50.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku50.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku50.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku50.Location = New System.Drawing.Point(140, 983)
        Me.txtZeigaku50.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku50.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku50.Name = "txtZeigaku50"
        Me.txtZeigaku50.ReadOnly = True
        Me.txtZeigaku50.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku50.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku50.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku50.TabIndex = 54
        Me.txtZeigaku50.Value = Nothing
        '
        'txtChukanShihonGaku
        '
        Me.txtChukanShihonGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShihonGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChukanShihonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanShihonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShihonGaku.Location = New System.Drawing.Point(140, 919)
        Me.txtChukanShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShihonGaku.Name = "txtChukanShihonGaku"
        Me.txtChukanShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChukanShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShihonGaku.TabIndex = 51
        Me.txtChukanShihonGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChukanShihonGaku.Value = Nothing
        '
        'txtChukanFukakachiGaku
        '
        Me.txtChukanFukakachiGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanFukakachiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChukanFukakachiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanFukakachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanFukakachiGaku.Location = New System.Drawing.Point(392, 889)
        Me.txtChukanFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanFukakachiGaku.Name = "txtChukanFukakachiGaku"
        Me.txtChukanFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChukanFukakachiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanFukakachiGaku.TabIndex = 50
        Me.txtChukanFukakachiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChukanFukakachiGaku.Value = Nothing
        '
        'txtChukanShotokuwariGaku
        '
        Me.txtChukanShotokuwariGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShotokuwariGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChukanShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShotokuwariGaku.Location = New System.Drawing.Point(140, 889)
        Me.txtChukanShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShotokuwariGaku.Name = "txtChukanShotokuwariGaku"
        Me.txtChukanShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChukanShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShotokuwariGaku.TabIndex = 49
        Me.txtChukanShotokuwariGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChukanShotokuwariGaku.Value = Nothing
        '
        'txtZeigaku55
        '
        Me.txtZeigaku55.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku55.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku55.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku55.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku55.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku55.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku55.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku55.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku55.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku55.Location = New System.Drawing.Point(392, 1048)
        Me.txtZeigaku55.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku55.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku55.Name = "txtZeigaku55"
        Me.txtZeigaku55.ReadOnly = True
        Me.txtZeigaku55.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku55.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku55.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku55.TabIndex = 103
        Me.txtZeigaku55.TabStop = False
        Me.txtZeigaku55.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku55.Value = Nothing
        '
        'txtSashihiki
        '
        Me.txtSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihiki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.Location = New System.Drawing.Point(140, 1310)
        Me.txtSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihiki.Name = "txtSashihiki"
        Me.txtSashihiki.ReadOnly = True
        Me.txtSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihiki.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.TabIndex = 117
        Me.txtSashihiki.TabStop = False
        Me.txtSashihiki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihiki.Value = Nothing
        '
        'txtNofusubekiTokubetsuzeigaku
        '
        Me.txtNofusubekiTokubetsuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofusubekiTokubetsuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNofusubekiTokubetsuzeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofusubekiTokubetsuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofusubekiTokubetsuzeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofusubekiTokubetsuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofusubekiTokubetsuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofusubekiTokubetsuzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(140, 1277)
        Me.txtNofusubekiTokubetsuzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofusubekiTokubetsuzeigaku.Name = "txtNofusubekiTokubetsuzeigaku"
        Me.txtNofusubekiTokubetsuzeigaku.ReadOnly = True
        Me.txtNofusubekiTokubetsuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofusubekiTokubetsuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.TabIndex = 115
        Me.txtNofusubekiTokubetsuzeigaku.TabStop = False
        Me.txtNofusubekiTokubetsuzeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNofusubekiTokubetsuzeigaku.Value = Nothing
        '
        'txtSashihikiTokubetsuZeiGaku
        '
        Me.txtSashihikiTokubetsuZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokubetsuZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTokubetsuZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiTokubetsuZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTokubetsuZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokubetsuZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTokubetsuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokubetsuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokubetsuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTokubetsuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokubetsuZeiGaku.Location = New System.Drawing.Point(392, 1208)
        Me.txtSashihikiTokubetsuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTokubetsuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTokubetsuZeiGaku.Name = "txtSashihikiTokubetsuZeiGaku"
        Me.txtSashihikiTokubetsuZeiGaku.ReadOnly = True
        Me.txtSashihikiTokubetsuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiTokubetsuZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiTokubetsuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokubetsuZeiGaku.TabIndex = 60
        Me.txtSashihikiTokubetsuZeiGaku.TabStop = False
        Me.txtSashihikiTokubetsuZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiTokubetsuZeiGaku.Value = Nothing
        '
        'txtTotalChihohoujin
        '
        Me.txtTotalChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalChihohoujin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalChihohoujin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalChihohoujin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihohoujin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChihohoujin.Location = New System.Drawing.Point(392, 1176)
        Me.txtTotalChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalChihohoujin.Name = "txtTotalChihohoujin"
        Me.txtTotalChihohoujin.ReadOnly = True
        Me.txtTotalChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalChihohoujin.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihohoujin.TabIndex = 110
        Me.txtTotalChihohoujin.TabStop = False
        Me.txtTotalChihohoujin.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalChihohoujin.Value = Nothing
        '
        'txtShunyuwariZeigaku
        '
        Me.txtShunyuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariZeigaku.Location = New System.Drawing.Point(392, 1143)
        Me.txtShunyuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuwariZeigaku.Name = "txtShunyuwariZeigaku"
        Me.txtShunyuwariZeigaku.ReadOnly = True
    End Sub

End Class
