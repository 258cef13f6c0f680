Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
    Partial Public Class frmHtsB05x02
        Inherits frmHtsTreePageBase

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponentPart16()
            Me.txtDofukenKei6.Name = "txtDofukenKei6"
            Me.txtDofukenKei6.ReadOnly = True
            Me.txtDofukenKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenKei6.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenKei6.TabIndex = 392
            Me.txtDofukenKei6.TabStop = False
            Me.txtDofukenKei6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenKei6.Value = Nothing
            '
            'txtDofukenKakutei2_
            '
            Me.txtDofukenKakutei2_.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenKakutei2_.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenKakutei2_.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenKakutei2_.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtDofukenKakutei2_.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenKakutei2_.DisabledForeColor = System.Drawing.Color.Black
            Me.txtDofukenKakutei2_.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenKakutei2_.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenKakutei2_.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenKakutei2_.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenKakutei2_.Location = New System.Drawing.Point(713, 441)
            Me.txtDofukenKakutei2_.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenKakutei2_.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenKakutei2_.Name = "txtDofukenKakutei2_"
            Me.txtDofukenKakutei2_.ReadOnly = True
            Me.txtDofukenKakutei2_.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenKakutei2_.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenKakutei2_.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenKakutei2_.TabIndex = 385
            Me.txtDofukenKakutei2_.TabStop = False
            Me.txtDofukenKakutei2_.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenKakutei2_.Value = Nothing
            '
            'txtDofukenKakutei1_6
            '
            Me.txtDofukenKakutei1_6.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenKakutei1_6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenKakutei1_6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenKakutei1_6.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtDofukenKakutei1_6.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenKakutei1_6.DisabledForeColor = System.Drawing.Color.Black
            Me.txtDofukenKakutei1_6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenKakutei1_6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenKakutei1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenKakutei1_6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenKakutei1_6.Location = New System.Drawing.Point(713, 417)
            Me.txtDofukenKakutei1_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenKakutei1_6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenKakutei1_6.Name = "txtDofukenKakutei1_6"
            Me.txtDofukenKakutei1_6.ReadOnly = True
            Me.txtDofukenKakutei1_6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenKakutei1_6.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenKakutei1_6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenKakutei1_6.TabIndex = 384
            Me.txtDofukenKakutei1_6.TabStop = False
            Me.txtDofukenKakutei1_6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenKakutei1_6.Value = Nothing
            '
            'txtDofukenTyukan6
            '
            Me.txtDofukenTyukan6.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenTyukan6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenTyukan6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenTyukan6.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtDofukenTyukan6.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenTyukan6.DisabledForeColor = System.Drawing.Color.Black
            Me.txtDofukenTyukan6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenTyukan6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenTyukan6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenTyukan6.Location = New System.Drawing.Point(713, 392)
            Me.txtDofukenTyukan6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenTyukan6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenTyukan6.Name = "txtDofukenTyukan6"
            Me.txtDofukenTyukan6.ReadOnly = True
            Me.txtDofukenTyukan6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenTyukan6.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenTyukan6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan6.TabIndex = 371
            Me.txtDofukenTyukan6.TabStop = False
            Me.txtDofukenTyukan6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenTyukan6.Value = Nothing
            '
            'txtDofukenTyukan4
            '
            Me.txtDofukenTyukan4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenTyukan4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenTyukan4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenTyukan4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenTyukan4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenTyukan4.Location = New System.Drawing.Point(491, 392)
            Me.txtDofukenTyukan4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenTyukan4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenTyukan4.Name = "txtDofukenTyukan4"
            Me.txtDofukenTyukan4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenTyukan4.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenTyukan4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan4.TabIndex = 54
            Me.txtDofukenTyukan4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenTyukan4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenTyukan4.Value = Nothing
            '
            'txtDofukenTyukan5
            '
            Me.txtDofukenTyukan5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenTyukan5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenTyukan5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenTyukan5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenTyukan5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenTyukan5.Location = New System.Drawing.Point(602, 392)
            Me.txtDofukenTyukan5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenTyukan5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenTyukan5.Name = "txtDofukenTyukan5"
            Me.txtDofukenTyukan5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenTyukan5.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenTyukan5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan5.TabIndex = 55
            Me.txtDofukenTyukan5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenTyukan5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenTyukan5.Value = Nothing
            '
            'txtDofukenTyukan3
            '
            Me.txtDofukenTyukan3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenTyukan3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenTyukan3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenTyukan3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenTyukan3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenTyukan3.Location = New System.Drawing.Point(380, 392)
            Me.txtDofukenTyukan3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenTyukan3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenTyukan3.Name = "txtDofukenTyukan3"
            Me.txtDofukenTyukan3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenTyukan3.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenTyukan3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenTyukan3.TabIndex = 53
            Me.txtDofukenTyukan3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenTyukan3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenTyukan3.Value = Nothing
            '
            'txtDofukenNendo2_2Kin6
            '
            Me.txtDofukenNendo2_2Kin6.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenNendo2_2Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_2Kin6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_2Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtDofukenNendo2_2Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
            Me.txtDofukenNendo2_2Kin6.DisabledForeColor = System.Drawing.Color.Black
            Me.txtDofukenNendo2_2Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_2Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin6.Location = New System.Drawing.Point(713, 344)
            Me.txtDofukenNendo2_2Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_2Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_2Kin6.Name = "txtDofukenNendo2_2Kin6"
            Me.txtDofukenNendo2_2Kin6.ReadOnly = True
            Me.txtDofukenNendo2_2Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_2Kin6.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_2Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin6.TabIndex = 347
            Me.txtDofukenNendo2_2Kin6.TabStop = False
            Me.txtDofukenNendo2_2Kin6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_2Kin6.Value = Nothing
            '
            'txtDofukenNendo2_2Kin4
            '
            Me.txtDofukenNendo2_2Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_2Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_2Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_2Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin4.Location = New System.Drawing.Point(491, 344)
            Me.txtDofukenNendo2_2Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_2Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_2Kin4.Name = "txtDofukenNendo2_2Kin4"
            Me.txtDofukenNendo2_2Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_2Kin4.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_2Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin4.TabIndex = 48
            Me.txtDofukenNendo2_2Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenNendo2_2Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_2Kin4.Value = Nothing
            '
            'txtDofukenNendo2_2Kin5
            '
            Me.txtDofukenNendo2_2Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_2Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_2Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_2Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin5.Location = New System.Drawing.Point(602, 344)
            Me.txtDofukenNendo2_2Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_2Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_2Kin5.Name = "txtDofukenNendo2_2Kin5"
            Me.txtDofukenNendo2_2Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_2Kin5.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_2Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin5.TabIndex = 50
            Me.txtDofukenNendo2_2Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenNendo2_2Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_2Kin5.Value = Nothing
            '
            'txtDofukenNendo2_2Kin3
            '
            Me.txtDofukenNendo2_2Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_2Kin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_2Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_2Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin3.Location = New System.Drawing.Point(380, 344)
            Me.txtDofukenNendo2_2Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_2Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_2Kin3.Name = "txtDofukenNendo2_2Kin3"
            Me.txtDofukenNendo2_2Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_2Kin3.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_2Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin3.TabIndex = 46
            Me.txtDofukenNendo2_2Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenNendo2_2Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_2Kin3.Value = Nothing
            '
            'txtDofukenNendo2_2Kin1
            '
            Me.txtDofukenNendo2_2Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_2Kin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_2Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_2Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_2Kin1.Location = New System.Drawing.Point(158, 344)
            Me.txtDofukenNendo2_2Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_2Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_2Kin1.Name = "txtDofukenNendo2_2Kin1"
            Me.txtDofukenNendo2_2Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_2Kin1.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_2Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_2Kin1.TabIndex = 44
            Me.txtDofukenNendo2_2Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenNendo2_2Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_2Kin1.Value = Nothing
            '
            'txtDofukenNendo2_1Kin4
            '
            Me.txtDofukenNendo2_1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_1Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_1Kin4.Location = New System.Drawing.Point(491, 322)
            Me.txtDofukenNendo2_1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_1Kin4.Name = "txtDofukenNendo2_1Kin4"
            Me.txtDofukenNendo2_1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_1Kin4.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_1Kin4.TabIndex = 47
            Me.txtDofukenNendo2_1Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenNendo2_1Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_1Kin4.Value = Nothing
            '
            'txtDofukenNendo2_1Kin5
            '
            Me.txtDofukenNendo2_1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_1Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_1Kin5.Location = New System.Drawing.Point(602, 322)
            Me.txtDofukenNendo2_1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_1Kin5.Name = "txtDofukenNendo2_1Kin5"
            Me.txtDofukenNendo2_1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_1Kin5.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_1Kin5.TabIndex = 49
            Me.txtDofukenNendo2_1Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
            Me.txtDofukenNendo2_1Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
            Me.txtDofukenNendo2_1Kin5.Value = Nothing
            '
            'txtDofukenNendo2_1Kin6
            '
            Me.txtDofukenNendo2_1Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtDofukenNendo2_1Kin6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
            Me.txtDofukenNendo2_1Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_1Kin6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_1Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtDofukenNendo2_1Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtDofukenNendo2_1Kin6.Location = New System.Drawing.Point(713, 322)
            Me.txtDofukenNendo2_1Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtDofukenNendo2_1Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtDofukenNendo2_1Kin6.Name = "txtDofukenNendo2_1Kin6"
            Me.txtDofukenNendo2_1Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            Me.txtDofukenNendo2_1Kin6.Size = New System.Drawing.Size(108, 21)
            Me.txtDofukenNendo2_1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
            Me.txtDofukenNendo2_1Kin6.TabIndex = 51
        End Sub

    End Class
End Namespace
