Option Explicit On

Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をエディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKbnSpace25Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpace25Kin3.Size = New System.Drawing.Size(115, 21)
        Me.txtKbnSpace25Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin3.TabIndex = 10
        Me.txtKbnSpace25Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKbnSpace25Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKbnSpace25Kin3.Value = Nothing
        '
        'txtKbnSpace25Kin4
        '
        Me.txtKbnSpace25Kin4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKbnSpace25Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace25Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKbnSpace25Kin4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace25Kin4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKbnSpace25Kin4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKbnSpace25Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbnSpace25Kin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin4.Location = New System.Drawing.Point(612, 184)
        Me.txtKbnSpace25Kin4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace25Kin4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace25Kin4.Name = "txtKbnSpace25Kin4"
        Me.txtKbnSpace25Kin4.ReadOnly = True
        Me.txtKbnSpace25Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpace25Kin4.Size = New System.Drawing.Size(145, 21)
        Me.txtKbnSpace25Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin4.TabIndex = 8
        Me.txtKbnSpace25Kin4.TabStop = False
        Me.txtKbnSpace25Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKbnSpace25Kin4.Value = Nothing
        '
        'txtKbnSpaceName26
        '
        Me.txtKbnSpaceName26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpaceName26.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKbnSpaceName26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpaceName26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbnSpaceName26.HighlightText = True
        Me.txtKbnSpaceName26.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbnSpaceName26.Location = New System.Drawing.Point(8, 221)
        Me.txtKbnSpaceName26.MaxHistoryCount = 20
        Me.txtKbnSpaceName26.MaxLength = 20
        Me.txtKbnSpaceName26.Name = "txtKbnSpaceName26"
        Me.txtKbnSpaceName26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpaceName26.Size = New System.Drawing.Size(168, 21)
        Me.txtKbnSpaceName26.TabIndex = 11
        Me.txtKbnSpaceName26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtKbnSpace26Kin1
        '
        Me.txtKbnSpace26Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace26Kin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKbnSpace26Kin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace26Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKbnSpace26Kin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin1.Location = New System.Drawing.Point(211, 221)
        Me.txtKbnSpace26Kin1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace26Kin1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace26Kin1.Name = "txtKbnSpace26Kin1"
        Me.txtKbnSpace26Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpace26Kin1.Size = New System.Drawing.Size(115, 21)
        Me.txtKbnSpace26Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin1.TabIndex = 12
        Me.txtKbnSpace26Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKbnSpace26Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKbnSpace26Kin1.Value = Nothing
        '
        'txtKbnSpace26Kin2
        '
        Me.txtKbnSpace26Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace26Kin2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKbnSpace26Kin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace26Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKbnSpace26Kin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin2.Location = New System.Drawing.Point(331, 221)
        Me.txtKbnSpace26Kin2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace26Kin2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace26Kin2.Name = "txtKbnSpace26Kin2"
        Me.txtKbnSpace26Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpace26Kin2.Size = New System.Drawing.Size(115, 21)
        Me.txtKbnSpace26Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin2.TabIndex = 13
        Me.txtKbnSpace26Kin2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKbnSpace26Kin2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKbnSpace26Kin2.Value = Nothing
        '
        'txtKbnSpace26Kin3
        '
        Me.txtKbnSpace26Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace26Kin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKbnSpace26Kin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace26Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKbnSpace26Kin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin3.Location = New System.Drawing.Point(451, 221)
        Me.txtKbnSpace26Kin3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace26Kin3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace26Kin3.Name = "txtKbnSpace26Kin3"
        Me.txtKbnSpace26Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpace26Kin3.Size = New System.Drawing.Size(115, 21)
        Me.txtKbnSpace26Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin3.TabIndex = 14
        Me.txtKbnSpace26Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKbnSpace26Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKbnSpace26Kin3.Value = Nothing
        '
        'txtKbnSpace26Kin4
        '
        Me.txtKbnSpace26Kin4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKbnSpace26Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace26Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKbnSpace26Kin4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace26Kin4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKbnSpace26Kin4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKbnSpace26Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbnSpace26Kin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKbnSpace26Kin4.Location = New System.Drawing.Point(612, 221)
        Me.txtKbnSpace26Kin4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace26Kin4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace26Kin4.Name = "txtKbnSpace26Kin4"
        Me.txtKbnSpace26Kin4.ReadOnly = True
        Me.txtKbnSpace26Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbnSpace26Kin4.Size = New System.Drawing.Size(145, 21)
        Me.txtKbnSpace26Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace26Kin4.TabIndex = 13
        Me.txtKbnSpace26Kin4.TabStop = False
        Me.txtKbnSpace26Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKbnSpace26Kin4.Value = Nothing
        '
        'txtShihonSashihikiGokei2
        '
        Me.txtShihonSashihikiGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiGokei2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonSashihikiGokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiGokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonSashihikiGokei2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei2.Location = New System.Drawing.Point(331, 258)
        Me.txtShihonSashihikiGokei2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiGokei2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiGokei2.Name = "txtShihonSashihikiGokei2"
        Me.txtShihonSashihikiGokei2.ReadOnly = True
        Me.txtShihonSashihikiGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonSashihikiGokei2.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonSashihikiGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiGokei2.TabIndex = 15
        Me.txtShihonSashihikiGokei2.TabStop = False
        Me.txtShihonSashihikiGokei2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonSashihikiGokei2.Value = Nothing
        '
        'txtShihonSashihikiGokei3
        '
        Me.txtShihonSashihikiGokei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiGokei3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonSashihikiGokei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiGokei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiGokei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiGokei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonSashihikiGokei3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei3.Location = New System.Drawing.Point(451, 258)
        Me.txtShihonSashihikiGokei3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiGokei3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiGokei3.Name = "txtShihonSashihikiGokei3"
        Me.txtShihonSashihikiGokei3.ReadOnly = True
        Me.txtShihonSashihikiGokei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonSashihikiGokei3.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonSashihikiGokei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiGokei3.TabIndex = 16
        Me.txtShihonSashihikiGokei3.TabStop = False
        Me.txtShihonSashihikiGokei3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonSashihikiGokei3.Value = Nothing
        '
        'txtShihonSashihikiGokei4
        '
        Me.txtShihonSashihikiGokei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiGokei4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonSashihikiGokei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiGokei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiGokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiGokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonSashihikiGokei4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei4.Location = New System.Drawing.Point(612, 258)
        Me.txtShihonSashihikiGokei4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiGokei4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiGokei4.Name = "txtShihonSashihikiGokei4"
        Me.txtShihonSashihikiGokei4.ReadOnly = True
        Me.txtShihonSashihikiGokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonSashihikiGokei4.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonSashihikiGokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiGokei4.TabIndex = 17
        Me.txtShihonSashihikiGokei4.TabStop = False
        Me.txtShihonSashihikiGokei4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonSashihikiGokei4.Value = Nothing
        '
        'pnlRiekiTsumitateKeisanMeisaisho1
        '
        Me.pnlRiekiTsumitateKeisanMeisaisho1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.txtRiekiJyunbikin1)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine6)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine4)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.txtRiekiJyunbikin4)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine12)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.RowNumberLabel1)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.CaptionLabel1)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine9)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.txtRiekiJyunbikin3)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine19)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.txtRiekiJyunbikin2)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine7)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine5)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.JalnorexLine16)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.lblRiekiJyunbikin)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.CaptionLabel2)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.CaptionLabel3)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Controls.Add(Me.CaptionLabel4)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Location = New System.Drawing.Point(0, 0)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Name = "pnlRiekiTsumitateKeisanMeisaisho1"
        Me.pnlRiekiTsumitateKeisanMeisaisho1.Size = New System.Drawing.Size(804, 41)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.TabIndex = 0
        '
        'txtRiekiJyunbikin1
        '
        Me.txtRiekiJyunbikin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiJyunbikin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiJyunbikin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiJyunbikin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiJyunbikin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin1.Location = New System.Drawing.Point(224, 17)
        Me.txtRiekiJyunbikin1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiJyunbikin1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiJyunbikin1.Name = "txtRiekiJyunbikin1"
        Me.txtRiekiJyunbikin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiJyunbikin1.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiJyunbikin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin1.TabIndex = 0
        Me.txtRiekiJyunbikin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtRiekiJyunbikin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiJyunbikin1.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(2, Me.LineHeight)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine6.TabIndex = 33
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(802, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine4.TabIndex = 32
        Me.JalnorexLine4.TabStop = False
        '
        'txtRiekiJyunbikin4
        '
        Me.txtRiekiJyunbikin4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiJyunbikin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiJyunbikin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiJyunbikin4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiJyunbikin4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiJyunbikin4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRiekiJyunbikin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiJyunbikin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin4.Location = New System.Drawing.Point(680, 17)
        Me.txtRiekiJyunbikin4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiJyunbikin4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiJyunbikin4.Name = "txtRiekiJyunbikin4"
        Me.txtRiekiJyunbikin4.ReadOnly = True
        Me.txtRiekiJyunbikin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiJyunbikin4.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiJyunbikin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin4.TabIndex = 45
        Me.txtRiekiJyunbikin4.TabStop = False
        Me.txtRiekiJyunbikin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiJyunbikin4.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(654, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine12.TabIndex = 39
        Me.JalnorexLine12.TabStop = False
        '
        'RowNumberLabel1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.RowNumberLabel1.Appearance = Appearance25
        Me.RowNumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel1.Location = New System.Drawing.Point(189, 3)
        Me.RowNumberLabel1.Name = "RowNumberLabel1"
        Me.RowNumberLabel1.Size = New System.Drawing.Size(18, 37)
        Me.RowNumberLabel1.TabIndex = 8
        Me.RowNumberLabel1.Text = "1"
        '
        'CaptionLabel1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.CaptionLabel1.Appearance = Appearance28
        Me.CaptionLabel1.AutoSize = True
        Me.CaptionLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CaptionLabel1.Location = New System.Drawing.Point(320, 4)
        Me.CaptionLabel1.Name = "CaptionLabel1"
        Me.CaptionLabel1.Size = New System.Drawing.Size(17, 14)
        Me.CaptionLabel1.TabIndex = 25
        Me.CaptionLabel1.Text = "円"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(2, 42)
        Me.JalnorexLine9.TabIndex = 31
        Me.JalnorexLine9.TabStop = False
        '
        'txtRiekiJyunbikin3
        '
        Me.txtRiekiJyunbikin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiJyunbikin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiJyunbikin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiJyunbikin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiJyunbikin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin3.Location = New System.Drawing.Point(527, 17)
        Me.txtRiekiJyunbikin3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiJyunbikin3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiJyunbikin3.Name = "txtRiekiJyunbikin3"
        Me.txtRiekiJyunbikin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiJyunbikin3.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiJyunbikin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin3.TabIndex = 2
        Me.txtRiekiJyunbikin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtRiekiJyunbikin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiJyunbikin3.Value = Nothing
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(504, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine19.TabIndex = 38
    End Sub

End Class
