Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Me.txtKingaku08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku08.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku08.TabIndex = 31
        Me.txtKingaku08.TabStop = False
        Me.txtKingaku08.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku08.Value = Nothing
        '
        'txtKingaku07
        '
        Me.txtKingaku07.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku07.CalculateValue = 0
        Me.txtKingaku07.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku07.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku07.Location = New System.Drawing.Point(712, 568)
        Me.txtKingaku07.MaxValue = 99999999999D
        Me.txtKingaku07.MinValue = -99999999999D
        Me.txtKingaku07.Name = "txtKingaku07"
        Me.txtKingaku07.ReadOnly = True
        Me.txtKingaku07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku07.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku07.TabIndex = 29
        Me.txtKingaku07.TabStop = False
        Me.txtKingaku07.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku07.Value = Nothing
        '
        'txtKingaku06
        '
        Me.txtKingaku06.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku06.CalculateValue = 0
        Me.txtKingaku06.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku06.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku06.Location = New System.Drawing.Point(712, 535)
        Me.txtKingaku06.MaxValue = 99999999999D
        Me.txtKingaku06.MinValue = -99999999999D
        Me.txtKingaku06.Name = "txtKingaku06"
        Me.txtKingaku06.ReadOnly = True
        Me.txtKingaku06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku06.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku06.TabIndex = 28
        Me.txtKingaku06.TabStop = False
        Me.txtKingaku06.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku06.Value = Nothing
        '
        'txtKingaku04
        '
        Me.txtKingaku04.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku04.CalculateValue = 0
        Me.txtKingaku04.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku04.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku04.Location = New System.Drawing.Point(712, 472)
        Me.txtKingaku04.MaxValue = 99999999999D
        Me.txtKingaku04.MinValue = -99999999999D
        Me.txtKingaku04.Name = "txtKingaku04"
        Me.txtKingaku04.ReadOnly = True
        Me.txtKingaku04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku04.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku04.TabIndex = 26
        Me.txtKingaku04.TabStop = False
        Me.txtKingaku04.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku04.Value = Nothing
        '
        'txtKingaku02
        '
        Me.txtKingaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku02.CalculateValue = 0
        Me.txtKingaku02.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku02.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku02.Location = New System.Drawing.Point(712, 439)
        Me.txtKingaku02.MaxValue = 99999999999D
        Me.txtKingaku02.MinValue = -99999999999D
        Me.txtKingaku02.Name = "txtKingaku02"
        Me.txtKingaku02.ReadOnly = True
        Me.txtKingaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku02.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku02.TabIndex = 24
        Me.txtKingaku02.TabStop = False
        Me.txtKingaku02.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku02.Value = Nothing
        '
        'txtZeigaku45
        '
        Me.txtZeigaku45.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku45.CalculateValue = 0
        Me.txtZeigaku45.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku45.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku45.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku45.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku45.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku45.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku45.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku45.Location = New System.Drawing.Point(392, 791)
        Me.txtZeigaku45.MaxValue = 99999999999D
        Me.txtZeigaku45.MinValue = -99999999999D
        Me.txtZeigaku45.Name = "txtZeigaku45"
        Me.txtZeigaku45.ReadOnly = True
        Me.txtZeigaku45.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku45.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku45.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku45.TabIndex = 88
        Me.txtZeigaku45.TabStop = False
        Me.txtZeigaku45.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku45.Value = Nothing
        '
        'txtZeigaku44
        '
        Me.txtZeigaku44.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku44.CalculateValue = 0
        Me.txtZeigaku44.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku44.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku44.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku44.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku44.Location = New System.Drawing.Point(392, 759)
        Me.txtZeigaku44.MaxValue = 99999999999D
        Me.txtZeigaku44.MinValue = -99999999999D
        Me.txtZeigaku44.Name = "txtZeigaku44"
        Me.txtZeigaku44.ReadOnly = True
        Me.txtZeigaku44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku44.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku44.TabIndex = 37
        Me.txtZeigaku44.TabStop = False
        Me.txtZeigaku44.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku44.Value = Nothing
        '
        'txtZeigaku42
        '
        Me.txtZeigaku42.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku42.CalculateValue = 0
        Me.txtZeigaku42.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku42.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku42.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku42.Location = New System.Drawing.Point(392, 695)
        Me.txtZeigaku42.MaxValue = 99999999999D
        Me.txtZeigaku42.MinValue = -99999999999D
        Me.txtZeigaku42.Name = "txtZeigaku42"
        Me.txtZeigaku42.ReadOnly = True
        Me.txtZeigaku42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku42.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku42.TabIndex = 83
        Me.txtZeigaku42.TabStop = False
        Me.txtZeigaku42.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku42.Value = Nothing
        '
        'txtZeigaku40
        '
        Me.txtZeigaku40.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku40.CalculateValue = 0
        Me.txtZeigaku40.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku40.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku40.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku40.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku40.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku40.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku40.Location = New System.Drawing.Point(392, 631)
        Me.txtZeigaku40.MaxValue = 99999999999D
        Me.txtZeigaku40.MinValue = -99999999999D
        Me.txtZeigaku40.Name = "txtZeigaku40"
        Me.txtZeigaku40.ReadOnly = True
        Me.txtZeigaku40.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku40.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku40.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku40.TabIndex = 79
        Me.txtZeigaku40.TabStop = False
        Me.txtZeigaku40.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku40.Value = Nothing
        '
        'txtZeigaku38
        '
        Me.txtZeigaku38.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku38.CalculateValue = 0
        Me.txtZeigaku38.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku38.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku38.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku38.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku38.Location = New System.Drawing.Point(392, 567)
        Me.txtZeigaku38.MaxValue = 99999999999D
        Me.txtZeigaku38.MinValue = -99999999999D
        Me.txtZeigaku38.Name = "txtZeigaku38"
        Me.txtZeigaku38.ReadOnly = True
        Me.txtZeigaku38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku38.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku38.TabIndex = 75
        Me.txtZeigaku38.TabStop = False
        Me.txtZeigaku38.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku38.Value = Nothing
        '
        'txtZeigaku37
        '
        Me.txtZeigaku37.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku37.CalculateValue = 0
        Me.txtZeigaku37.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku37.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku37.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku37.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku37.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku37.Location = New System.Drawing.Point(392, 535)
        Me.txtZeigaku37.MaxValue = 99999999999D
        Me.txtZeigaku37.MinValue = -99999999999D
        Me.txtZeigaku37.Name = "txtZeigaku37"
        Me.txtZeigaku37.ReadOnly = True
        Me.txtZeigaku37.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku37.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku37.TabIndex = 72
        Me.txtZeigaku37.TabStop = False
        Me.txtZeigaku37.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku37.Value = Nothing
        '
        'txtZeigaku36
        '
        Me.txtZeigaku36.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku36.CalculateValue = 0
        Me.txtZeigaku36.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku36.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku36.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku36.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku36.Location = New System.Drawing.Point(392, 503)
        Me.txtZeigaku36.MaxValue = 99999999999D
        Me.txtZeigaku36.MinValue = -99999999999D
        Me.txtZeigaku36.Name = "txtZeigaku36"
        Me.txtZeigaku36.ReadOnly = True
        Me.txtZeigaku36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku36.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku36.TabIndex = 70
        Me.txtZeigaku36.TabStop = False
        Me.txtZeigaku36.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku36.Value = Nothing
        '
        'txtZeigaku35
        '
        Me.txtZeigaku35.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku35.CalculateValue = 0
        Me.txtZeigaku35.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku35.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku35.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku35.Location = New System.Drawing.Point(392, 471)
        Me.txtZeigaku35.MaxValue = 99999999999D
        Me.txtZeigaku35.MinValue = -99999999999D
        Me.txtZeigaku35.Name = "txtZeigaku35"
        Me.txtZeigaku35.ReadOnly = True
        Me.txtZeigaku35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku35.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku35.TabIndex = 67
        Me.txtZeigaku35.TabStop = False
        Me.txtZeigaku35.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigaku35.Value = Nothing
        '
        'txtKazeiKin43
        '
        Me.txtKazeiKin43.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin43.CalculateValue = 0
        Me.txtKazeiKin43.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiKin43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin43.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin43.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin43.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin43.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin43.Location = New System.Drawing.Point(188, 727)
        Me.txtKazeiKin43.MaxValue = 99999999999D
        Me.txtKazeiKin43.MinValue = -99999999999D
        Me.txtKazeiKin43.Name = "txtKazeiKin43"
        Me.txtKazeiKin43.ReadOnly = True
        Me.txtKazeiKin43.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiKin43.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin43.TabIndex = 84
        Me.txtKazeiKin43.TabStop = False
        Me.txtKazeiKin43.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiKin43.Value = Nothing
        '
        'txtKazeiKin42
        '
        Me.txtKazeiKin42.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin42.CalculateValue = 0
        Me.txtKazeiKin42.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiKin42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin42.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin42.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin42.Location = New System.Drawing.Point(188, 695)
        Me.txtKazeiKin42.MaxValue = 99999999999D
        Me.txtKazeiKin42.MinValue = -99999999999D
        Me.txtKazeiKin42.Name = "txtKazeiKin42"
        Me.txtKazeiKin42.ReadOnly = True
    End Sub

End Class
End Namespace
