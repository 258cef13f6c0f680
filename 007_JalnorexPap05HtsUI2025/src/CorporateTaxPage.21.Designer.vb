Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim Appearance579 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance580 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance581 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance582 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance583 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtHojinNendo2_2Kin1
        '
        Me.txtHojinNendo2_2Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo2_2Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_2Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin1.TabIndex = 14
        Me.txtHojinNendo2_2Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo2_2Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo2_2Kin1.Value = Nothing
        '
        'txtHojinNendo2_1Kin4
        '
        Me.txtHojinNendo2_1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_1Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo2_1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin4.Location = New System.Drawing.Point(491, 80)
        Me.txtHojinNendo2_1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_1Kin4.Name = "txtHojinNendo2_1Kin4"
        Me.txtHojinNendo2_1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo2_1Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin4.TabIndex = 17
        Me.txtHojinNendo2_1Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo2_1Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo2_1Kin4.Value = Nothing
        '
        'txtHojinNendo2_1Kin5
        '
        Me.txtHojinNendo2_1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_1Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo2_1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin5.Location = New System.Drawing.Point(602, 80)
        Me.txtHojinNendo2_1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_1Kin5.Name = "txtHojinNendo2_1Kin5"
        Me.txtHojinNendo2_1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo2_1Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin5.TabIndex = 19
        Me.txtHojinNendo2_1Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo2_1Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo2_1Kin5.Value = Nothing
        '
        'txtHojinNendo2_1Kin6
        '
        Me.txtHojinNendo2_1Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_1Kin6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo2_1Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_1Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin6.Location = New System.Drawing.Point(713, 80)
        Me.txtHojinNendo2_1Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_1Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_1Kin6.Name = "txtHojinNendo2_1Kin6"
        Me.txtHojinNendo2_1Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo2_1Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin6.TabIndex = 21
        Me.txtHojinNendo2_1Kin6.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo2_1Kin6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo2_1Kin6.Value = Nothing
        '
        'txtHojinNendo2_1Kin3
        '
        Me.txtHojinNendo2_1Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_1Kin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo2_1Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_1Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin3.Location = New System.Drawing.Point(380, 80)
        Me.txtHojinNendo2_1Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_1Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_1Kin3.Name = "txtHojinNendo2_1Kin3"
        Me.txtHojinNendo2_1Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo2_1Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_1Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin3.TabIndex = 15
        Me.txtHojinNendo2_1Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo2_1Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo2_1Kin3.Value = Nothing
        '
        'txtHojinNendo2_1Kin1
        '
        Me.txtHojinNendo2_1Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_1Kin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo2_1Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_1Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_1Kin1.Location = New System.Drawing.Point(158, 80)
        Me.txtHojinNendo2_1Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_1Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_1Kin1.Name = "txtHojinNendo2_1Kin1"
        Me.txtHojinNendo2_1Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo2_1Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_1Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_1Kin1.TabIndex = 13
        Me.txtHojinNendo2_1Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo2_1Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo2_1Kin1.Value = Nothing
        '
        'txtHojinNendo1_2Kin6
        '
        Me.txtHojinNendo1_2Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNendo1_2Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_2Kin6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_2Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinNendo1_2Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNendo1_2Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinNendo1_2Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_2Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin6.Location = New System.Drawing.Point(713, 41)
        Me.txtHojinNendo1_2Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_2Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_2Kin6.Name = "txtHojinNendo1_2Kin6"
        Me.txtHojinNendo1_2Kin6.ReadOnly = True
        Me.txtHojinNendo1_2Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_2Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_2Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin6.TabIndex = 231
        Me.txtHojinNendo1_2Kin6.TabStop = False
        Me.txtHojinNendo1_2Kin6.Value = Nothing
        '
        'txtHojinNendo1_2Kin4
        '
        Me.txtHojinNendo1_2Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_2Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_2Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_2Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinNendo1_2Kin4.Location = New System.Drawing.Point(491, 41)
        Me.txtHojinNendo1_2Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_2Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_2Kin4.Name = "txtHojinNendo1_2Kin4"
        Me.txtHojinNendo1_2Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_2Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_2Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin4.TabIndex = 7
        Me.txtHojinNendo1_2Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_2Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_2Kin4.Value = Nothing
        '
        'txtHojinNendo1_2Kin5
        '
        Me.txtHojinNendo1_2Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_2Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_2Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_2Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin5.Location = New System.Drawing.Point(602, 41)
        Me.txtHojinNendo1_2Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_2Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_2Kin5.Name = "txtHojinNendo1_2Kin5"
        Me.txtHojinNendo1_2Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_2Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_2Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin5.TabIndex = 9
        Me.txtHojinNendo1_2Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_2Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_2Kin5.Value = Nothing
        '
        'txtHojinNendo1_2Kin1
        '
        Me.txtHojinNendo1_2Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_2Kin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_2Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_2Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin1.Location = New System.Drawing.Point(158, 41)
        Me.txtHojinNendo1_2Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_2Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_2Kin1.Name = "txtHojinNendo1_2Kin1"
        Me.txtHojinNendo1_2Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_2Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_2Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin1.TabIndex = 3
        Me.txtHojinNendo1_2Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_2Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_2Kin1.Value = Nothing
        '
        'lblNo5
        '
        Appearance579.TextHAlignAsString = "Center"
        Appearance579.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance579
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(138, 208)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(18, 36)
        Me.lblNo5.TabIndex = 211
        Me.lblNo5.Text = "5"
        '
        'lblNo4
        '
        Appearance580.TextHAlignAsString = "Center"
        Appearance580.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance580
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(138, 170)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(18, 36)
        Me.lblNo4.TabIndex = 208
        Me.lblNo4.Text = "4"
        '
        'lblNo3
        '
        Appearance581.TextHAlignAsString = "Center"
        Appearance581.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance581
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(138, 126)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(18, 36)
        Me.lblNo3.TabIndex = 206
        Me.lblNo3.Text = "3"
        '
        'txtHojinNendo1_1Kin4
        '
        Me.txtHojinNendo1_1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_1Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin4.Location = New System.Drawing.Point(491, 19)
        Me.txtHojinNendo1_1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_1Kin4.Name = "txtHojinNendo1_1Kin4"
        Me.txtHojinNendo1_1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_1Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin4.TabIndex = 6
        Me.txtHojinNendo1_1Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_1Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_1Kin4.Value = Nothing
        '
        'txtHojinNendo1_1Kin5
        '
        Me.txtHojinNendo1_1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_1Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin5.Location = New System.Drawing.Point(602, 19)
        Me.txtHojinNendo1_1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_1Kin5.Name = "txtHojinNendo1_1Kin5"
        Me.txtHojinNendo1_1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_1Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin5.TabIndex = 8
        Me.txtHojinNendo1_1Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_1Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_1Kin5.Value = Nothing
        '
        'txtHojinNendo1_1Kin6
        '
        Me.txtHojinNendo1_1Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_1Kin6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_1Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_1Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinNendo1_1Kin6.Location = New System.Drawing.Point(713, 19)
        Me.txtHojinNendo1_1Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_1Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_1Kin6.Name = "txtHojinNendo1_1Kin6"
        Me.txtHojinNendo1_1Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_1Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin6.TabIndex = 10
        Me.txtHojinNendo1_1Kin6.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_1Kin6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_1Kin6.Value = Nothing
        '
        'txtHojinNendo1_1Kin3
        '
        Me.txtHojinNendo1_1Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_1Kin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinNendo1_1Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_1Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_1Kin3.Location = New System.Drawing.Point(380, 19)
        Me.txtHojinNendo1_1Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_1Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_1Kin3.Name = "txtHojinNendo1_1Kin3"
        Me.txtHojinNendo1_1Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinNendo1_1Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_1Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_1Kin3.TabIndex = 4
        Me.txtHojinNendo1_1Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHojinNendo1_1Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinNendo1_1Kin3.Value = Nothing
        '
        'lblEn5
        '
        Appearance582.TextHAlignAsString = "Center"
        Appearance582.TextVAlignAsString = "Middle"
        Me.lblEn5.Appearance = Appearance582
        Me.lblEn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn5.Location = New System.Drawing.Point(804, 4)
        Me.lblEn5.Name = "lblEn5"
        Me.lblEn5.Size = New System.Drawing.Size(18, 15)
        Me.lblEn5.TabIndex = 191
        Me.lblEn5.Text = "円"
        '
        'lblEn4
        '
        Appearance583.TextHAlignAsString = "Center"
        Appearance583.TextVAlignAsString = "Middle"
        Me.lblEn4.Appearance = Appearance583
        Me.lblEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4.Location = New System.Drawing.Point(693, 4)
        Me.lblEn4.Name = "lblEn4"
    End Sub
End Class
