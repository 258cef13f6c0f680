Partial Public Class frmHtsC07x02x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKojoGendogakuOver
        '
        Me.txtKojoGendogakuOver.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOver.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOver.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOver.Location = New System.Drawing.Point(694, 255)
        Me.txtKojoGendogakuOver.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOver.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOver.Name = "txtKojoGendogakuOver"
        Me.txtKojoGendogakuOver.ReadOnly = True
        Me.txtKojoGendogakuOver.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOver.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoGendogakuOver.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOver.TabIndex = 10
        Me.txtKojoGendogakuOver.TabStop = False
        Me.txtKojoGendogakuOver.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOver.Value = Nothing
        '
        'txtKojoYoyuGakuKei
        '
        Me.txtKojoYoyuGakuKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGakuKei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoYoyuGakuKei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoYoyuGakuKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGakuKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGakuKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGakuKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuKei.Location = New System.Drawing.Point(694, 204)
        Me.txtKojoYoyuGakuKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGakuKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGakuKei.Name = "txtKojoYoyuGakuKei"
        Me.txtKojoYoyuGakuKei.ReadOnly = True
        Me.txtKojoYoyuGakuKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoYoyuGakuKei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoYoyuGakuKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuKei.TabIndex = 9
        Me.txtKojoYoyuGakuKei.TabStop = False
        Me.txtKojoYoyuGakuKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoYoyuGakuKei.Value = Nothing
        '
        'txtKojoYoyuGakuShichosonZei
        '
        Me.txtKojoYoyuGakuShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGakuShichosonZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoYoyuGakuShichosonZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoYoyuGakuShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGakuShichosonZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuShichosonZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGakuShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGakuShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuShichosonZei.Location = New System.Drawing.Point(694, 144)
        Me.txtKojoYoyuGakuShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGakuShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGakuShichosonZei.Name = "txtKojoYoyuGakuShichosonZei"
        Me.txtKojoYoyuGakuShichosonZei.ReadOnly = True
        Me.txtKojoYoyuGakuShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoYoyuGakuShichosonZei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoYoyuGakuShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuShichosonZei.TabIndex = 8
        Me.txtKojoYoyuGakuShichosonZei.TabStop = False
        Me.txtKojoYoyuGakuShichosonZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoYoyuGakuShichosonZei.Value = Nothing
        '
        'txtKojoYoyuGakuDofukenZei
        '
        Me.txtKojoYoyuGakuDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGakuDofukenZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoYoyuGakuDofukenZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoYoyuGakuDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGakuDofukenZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuDofukenZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGakuDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGakuDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuDofukenZei.Location = New System.Drawing.Point(694, 80)
        Me.txtKojoYoyuGakuDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGakuDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGakuDofukenZei.Name = "txtKojoYoyuGakuDofukenZei"
        Me.txtKojoYoyuGakuDofukenZei.ReadOnly = True
        Me.txtKojoYoyuGakuDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoYoyuGakuDofukenZei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoYoyuGakuDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuDofukenZei.TabIndex = 7
        Me.txtKojoYoyuGakuDofukenZei.TabStop = False
        Me.txtKojoYoyuGakuDofukenZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoYoyuGakuDofukenZei.Value = Nothing
        '
        'txtKojoGendogakuShichosonZei
        '
        Me.txtKojoGendogakuShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuShichosonZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuShichosonZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuShichosonZei.Location = New System.Drawing.Point(267, 157)
        Me.txtKojoGendogakuShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuShichosonZei.Name = "txtKojoGendogakuShichosonZei"
        Me.txtKojoGendogakuShichosonZei.ReadOnly = True
        Me.txtKojoGendogakuShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuShichosonZei.Size = New System.Drawing.Size(140, 20)
        Me.txtKojoGendogakuShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuShichosonZei.TabIndex = 3
        Me.txtKojoGendogakuShichosonZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuShichosonZei.Value = Nothing
        '
        'txtKojoGendogakuDofukenZei
        '
        Me.txtKojoGendogakuDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuDofukenZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuDofukenZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuDofukenZei.Location = New System.Drawing.Point(267, 117)
        Me.txtKojoGendogakuDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuDofukenZei.Name = "txtKojoGendogakuDofukenZei"
        Me.txtKojoGendogakuDofukenZei.ReadOnly = True
        Me.txtKojoGendogakuDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuDofukenZei.Size = New System.Drawing.Size(140, 20)
        Me.txtKojoGendogakuDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuDofukenZei.TabIndex = 2
        Me.txtKojoGendogakuDofukenZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuDofukenZei.Value = Nothing
        '
        'txtKojoGendogakuChihoHojinzei
        '
        Me.txtKojoGendogakuChihoHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuChihoHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuChihoHojinzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuChihoHojinzei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuChihoHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuChihoHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuChihoHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuChihoHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuChihoHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuChihoHojinzei.Location = New System.Drawing.Point(267, 77)
        Me.txtKojoGendogakuChihoHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuChihoHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuChihoHojinzei.Name = "txtKojoGendogakuChihoHojinzei"
        Me.txtKojoGendogakuChihoHojinzei.ReadOnly = True
        Me.txtKojoGendogakuChihoHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuChihoHojinzei.Size = New System.Drawing.Size(140, 20)
        Me.txtKojoGendogakuChihoHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuChihoHojinzei.TabIndex = 1
        Me.txtKojoGendogakuChihoHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuChihoHojinzei.Value = Nothing
        '
        'txtKojoGendogakuHojinzei
        '
        Me.txtKojoGendogakuHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuHojinzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuHojinzei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuHojinzei.Location = New System.Drawing.Point(267, 26)
        Me.txtKojoGendogakuHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuHojinzei.Name = "txtKojoGendogakuHojinzei"
        Me.txtKojoGendogakuHojinzei.ReadOnly = True
        Me.txtKojoGendogakuHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuHojinzei.Size = New System.Drawing.Size(140, 20)
        Me.txtKojoGendogakuHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuHojinzei.TabIndex = 0
        Me.txtKojoGendogakuHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuHojinzei.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 296)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine15.TabIndex = 2266
        Me.JalnorexLine15.TabStop = False
        '
        'txtKojoForeignZeigaku
        '
        Me.txtKojoForeignZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoForeignZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoForeignZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoForeignZeigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoForeignZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoForeignZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoForeignZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoForeignZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoForeignZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoForeignZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoForeignZeigaku.Location = New System.Drawing.Point(267, 258)
        Me.txtKojoForeignZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoForeignZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoForeignZeigaku.Name = "txtKojoForeignZeigaku"
        Me.txtKojoForeignZeigaku.ReadOnly = True
        Me.txtKojoForeignZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoForeignZeigaku.Size = New System.Drawing.Size(140, 20)
        Me.txtKojoForeignZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoForeignZeigaku.TabIndex = 5
        Me.txtKojoForeignZeigaku.TabStop = False
        Me.txtKojoForeignZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoForeignZeigaku.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine14.TabIndex = 2264
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 293)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 2263
        Me.JalnorexLine13.TabStop = False
        '
        'lblKojoGendogakuOver2
        '
        appearance121.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOver2.Appearance = appearance121
        Me.lblKojoGendogakuOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuOver2.JustifyFull = True
        Me.lblKojoGendogakuOver2.Location = New System.Drawing.Point(507, 272)
        Me.lblKojoGendogakuOver2.Name = "lblKojoGendogakuOver2"
        Me.lblKojoGendogakuOver2.Size = New System.Drawing.Size(55, 16)
        Me.lblKojoGendogakuOver2.TabIndex = 2262
        Me.lblKojoGendogakuOver2.Text = "⑥－⑤"
        '
        'lblKojoGendogakuOverNo
        '
        Me.lblKojoGendogakuOverNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoGendogakuOverNo.IsEllipse = True
        Me.lblKojoGendogakuOverNo.Location = New System.Drawing.Point(661, 255)
        Me.lblKojoGendogakuOverNo.Name = "lblKojoGendogakuOverNo"
        Me.lblKojoGendogakuOverNo.Size = New System.Drawing.Size(22, 22)
        Me.lblKojoGendogakuOverNo.TabIndex = 2261
        Me.lblKojoGendogakuOverNo.TabStop = False
        Me.lblKojoGendogakuOverNo.Text = "11"
        Me.lblKojoGendogakuOverNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoGendogakuOver1
        '
        appearance36.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOver1.Appearance = appearance36
        Me.lblKojoGendogakuOver1.JustifyFull = True
        Me.lblKojoGendogakuOver1.Location = New System.Drawing.Point(414, 252)
        Me.lblKojoGendogakuOver1.Name = "lblKojoGendogakuOver1"
        Me.lblKojoGendogakuOver1.Size = New System.Drawing.Size(242, 20)
        Me.lblKojoGendogakuOver1.TabIndex = 2260
        Me.lblKojoGendogakuOver1.Text = "当期分の控除限度額を超える外国税額"
        '
        'lblKojoForeignZeigakuNo
        '
        Me.lblKojoForeignZeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoForeignZeigakuNo.IsEllipse = True
        Me.lblKojoForeignZeigakuNo.Location = New System.Drawing.Point(233, 258)
        Me.lblKojoForeignZeigakuNo.Name = "lblKojoForeignZeigakuNo"
        Me.lblKojoForeignZeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoForeignZeigakuNo.TabIndex = 2259
        Me.lblKojoForeignZeigakuNo.TabStop = False
        Me.lblKojoForeignZeigakuNo.Text = "6"
        Me.lblKojoForeignZeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoForeignZeigaku
        '
        appearance37.TextVAlignAsString = "Middle"
        Me.lblKojoForeignZeigaku.Appearance = appearance37
        Me.lblKojoForeignZeigaku.JustifyFull = True
        Me.lblKojoForeignZeigaku.Location = New System.Drawing.Point(23, 258)
        Me.lblKojoForeignZeigaku.Name = "lblKojoForeignZeigaku"
        Me.lblKojoForeignZeigaku.Size = New System.Drawing.Size(186, 20)
        Me.lblKojoForeignZeigaku.TabIndex = 2258
        Me.lblKojoForeignZeigaku.Text = "当期の控除対象外国税額"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine12.Location = New System.Drawing.Point(444, 186)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine12.TabIndex = 2257
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine11.Location = New System.Drawing.Point(444, 122)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine11.TabIndex = 2256
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine8.Location = New System.Drawing.Point(444, 57)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine8.TabIndex = 2255
        Me.JalnorexLine8.TabStop = False
        '
        'lblKojoYoyuGakuKei2
        '
        appearance119.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuKei2.Appearance = appearance119
        Me.lblKojoYoyuGakuKei2.Location = New System.Drawing.Point(522, 205)
        Me.lblKojoYoyuGakuKei2.Name = "lblKojoYoyuGakuKei2"
        Me.lblKojoYoyuGakuKei2.Size = New System.Drawing.Size(85, 20)
        Me.lblKojoYoyuGakuKei2.TabIndex = 2254
        Me.lblKojoYoyuGakuKei2.Text = "⑦＋⑧＋⑨"
        '
        'lblKojoYoyuGakuKeiNo
        '
        Me.lblKojoYoyuGakuKeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoYoyuGakuKeiNo.IsEllipse = True
        Me.lblKojoYoyuGakuKeiNo.Location = New System.Drawing.Point(661, 204)
        Me.lblKojoYoyuGakuKeiNo.Name = "lblKojoYoyuGakuKeiNo"
        Me.lblKojoYoyuGakuKeiNo.Size = New System.Drawing.Size(22, 22)
        Me.lblKojoYoyuGakuKeiNo.TabIndex = 2253
        Me.lblKojoYoyuGakuKeiNo.TabStop = False
        Me.lblKojoYoyuGakuKeiNo.Text = "10"
        Me.lblKojoYoyuGakuKeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoYoyuGakuKei1
        '
        appearance33.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuKei1.Appearance = appearance33
        Me.lblKojoYoyuGakuKei1.Location = New System.Drawing.Point(492, 205)
        Me.lblKojoYoyuGakuKei1.Name = "lblKojoYoyuGakuKei1"
        Me.lblKojoYoyuGakuKei1.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoYoyuGakuKei1.TabIndex = 2252
        Me.lblKojoYoyuGakuKei1.Text = "計"
        '
        'lblKojoYoyuGakuShichosonZei2
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuShichosonZei2.Appearance = appearance9
        Me.lblKojoYoyuGakuShichosonZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuShichosonZei2.JustifyFull = True
        Me.lblKojoYoyuGakuShichosonZei2.Location = New System.Drawing.Point(457, 157)
        Me.lblKojoYoyuGakuShichosonZei2.Name = "lblKojoYoyuGakuShichosonZei2"
        Me.lblKojoYoyuGakuShichosonZei2.Size = New System.Drawing.Size(187, 16)
        Me.lblKojoYoyuGakuShichosonZei2.TabIndex = 2250
        Me.lblKojoYoyuGakuShichosonZei2.Text = "(⑤－⑥)又は④のうち少ない金額"
        '
        'lblKojoYoyuGakuShichosonZeiNo
        '
        Me.lblKojoYoyuGakuShichosonZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoYoyuGakuShichosonZeiNo.IsEllipse = True
        Me.lblKojoYoyuGakuShichosonZeiNo.Location = New System.Drawing.Point(661, 144)
        Me.lblKojoYoyuGakuShichosonZeiNo.Name = "lblKojoYoyuGakuShichosonZeiNo"
        Me.lblKojoYoyuGakuShichosonZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoYoyuGakuShichosonZeiNo.TabIndex = 2249
        Me.lblKojoYoyuGakuShichosonZeiNo.TabStop = False
        Me.lblKojoYoyuGakuShichosonZeiNo.Text = "9"
        Me.lblKojoYoyuGakuShichosonZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoYoyuGakuShichosonZei1
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuShichosonZei1.Appearance = appearance10
        Me.lblKojoYoyuGakuShichosonZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuShichosonZei1.JustifyFull = True
        Me.lblKojoYoyuGakuShichosonZei1.Location = New System.Drawing.Point(451, 137)
        Me.lblKojoYoyuGakuShichosonZei1.Name = "lblKojoYoyuGakuShichosonZei1"
        Me.lblKojoYoyuGakuShichosonZei1.Size = New System.Drawing.Size(194, 20)
        Me.lblKojoYoyuGakuShichosonZei1.TabIndex = 2248
        Me.lblKojoYoyuGakuShichosonZei1.Text = "市町村民税の控除余裕額"
        '
        'lblKojoYoyuGakuDofukenZei3
        '
        appearance34.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuDofukenZei3.Appearance = appearance34
        Me.lblKojoYoyuGakuDofukenZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuDofukenZei3.JustifyFull = True
        Me.lblKojoYoyuGakuDofukenZei3.Location = New System.Drawing.Point(463, 99)
        Me.lblKojoYoyuGakuDofukenZei3.Name = "lblKojoYoyuGakuDofukenZei3"
        Me.lblKojoYoyuGakuDofukenZei3.Size = New System.Drawing.Size(170, 16)
        Me.lblKojoYoyuGakuDofukenZei3.TabIndex = 2247
        Me.lblKojoYoyuGakuDofukenZei3.Text = "又は③のうち少ない金額"
        '
        'lblKojoYoyuGakuKokuzei2
        '
        appearance35.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuKokuzei2.Appearance = appearance35
        Me.lblKojoYoyuGakuKokuzei2.Location = New System.Drawing.Point(595, 22)
        Me.lblKojoYoyuGakuKokuzei2.Name = "lblKojoYoyuGakuKokuzei2"
        Me.lblKojoYoyuGakuKokuzei2.Size = New System.Drawing.Size(55, 20)
        Me.lblKojoYoyuGakuKokuzei2.TabIndex = 2246
    End Sub

End Class
