Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtD3ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonSogaku.Location = New System.Drawing.Point(187, 918)
        Me.txtD3ShihonSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShihonSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShihonSogaku.Name = "txtD3ShihonSogaku"
        Me.txtD3ShihonSogaku.ReadOnly = True
        Me.txtD3ShihonSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShihonSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShihonSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonSogaku.TabIndex = 3214
        Me.txtD3ShihonSogaku.TabStop = False
        Me.txtD3ShihonSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShihonSogaku.Value = Nothing
        '
        'txtD3ShihonKazeiGaku
        '
        Me.txtD3ShihonKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShihonKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShihonKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShihonKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonKazeiGaku.Location = New System.Drawing.Point(187, 950)
        Me.txtD3ShihonKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShihonKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShihonKazeiGaku.Name = "txtD3ShihonKazeiGaku"
        Me.txtD3ShihonKazeiGaku.ReadOnly = True
        Me.txtD3ShihonKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShihonKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShihonKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonKazeiGaku.TabIndex = 3213
        Me.txtD3ShihonKazeiGaku.TabStop = False
        Me.txtD3ShihonKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShihonKazeiGaku.Value = Nothing
        '
        'txtD1FukakachiSogaku
        '
        Me.txtD1FukakachiSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1FukakachiSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1FukakachiSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1FukakachiSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiSogaku.Location = New System.Drawing.Point(187, 599)
        Me.txtD1FukakachiSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1FukakachiSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1FukakachiSogaku.Name = "txtD1FukakachiSogaku"
        Me.txtD1FukakachiSogaku.ReadOnly = True
        Me.txtD1FukakachiSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1FukakachiSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1FukakachiSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiSogaku.TabIndex = 3212
        Me.txtD1FukakachiSogaku.TabStop = False
        Me.txtD1FukakachiSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1FukakachiSogaku.Value = Nothing
        '
        'txtD1FukakachiKazeiGaku
        '
        Me.txtD1FukakachiKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1FukakachiKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1FukakachiKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1FukakachiKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiKazeiGaku.Location = New System.Drawing.Point(187, 631)
        Me.txtD1FukakachiKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1FukakachiKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1FukakachiKazeiGaku.Name = "txtD1FukakachiKazeiGaku"
        Me.txtD1FukakachiKazeiGaku.ReadOnly = True
        Me.txtD1FukakachiKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1FukakachiKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1FukakachiKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiKazeiGaku.TabIndex = 3211
        Me.txtD1FukakachiKazeiGaku.TabStop = False
        Me.txtD1FukakachiKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1FukakachiKazeiGaku.Value = Nothing
        '
        'txtD1ShihonSogaku
        '
        Me.txtD1ShihonSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShihonSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShihonSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShihonSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonSogaku.Location = New System.Drawing.Point(187, 663)
        Me.txtD1ShihonSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShihonSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShihonSogaku.Name = "txtD1ShihonSogaku"
        Me.txtD1ShihonSogaku.ReadOnly = True
        Me.txtD1ShihonSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShihonSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShihonSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonSogaku.TabIndex = 3210
        Me.txtD1ShihonSogaku.TabStop = False
        Me.txtD1ShihonSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShihonSogaku.Value = Nothing
        '
        'txtD1ShihonKazeiGaku
        '
        Me.txtD1ShihonKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShihonKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShihonKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShihonKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonKazeiGaku.Location = New System.Drawing.Point(187, 695)
        Me.txtD1ShihonKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShihonKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShihonKazeiGaku.Name = "txtD1ShihonKazeiGaku"
        Me.txtD1ShihonKazeiGaku.ReadOnly = True
        Me.txtD1ShihonKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShihonKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShihonKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonKazeiGaku.TabIndex = 3209
        Me.txtD1ShihonKazeiGaku.TabStop = False
        Me.txtD1ShihonKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShihonKazeiGaku.Value = Nothing
        '
        'txtD3ShunyuZeiRitsu
        '
        Me.txtD3ShunyuZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShunyuZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuZeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShunyuZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShunyuZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShunyuZeiRitsu.Location = New System.Drawing.Point(304, 1014)
        Me.txtD3ShunyuZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ShunyuZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuZeiRitsu.Name = "txtD3ShunyuZeiRitsu"
        Me.txtD3ShunyuZeiRitsu.ReadOnly = True
        Me.txtD3ShunyuZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShunyuZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShunyuZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiRitsu.TabIndex = 45
        Me.txtD3ShunyuZeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShunyuZeiRitsu.Value = Nothing
        '
        'txtShunyuwariZeiritsu
        '
        Me.txtShunyuwariZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShunyuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShunyuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShunyuwariZeiritsu.Location = New System.Drawing.Point(304, 1630)
        Me.txtShunyuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShunyuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeiritsu.Name = "txtShunyuwariZeiritsu"
        Me.txtShunyuwariZeiritsu.ReadOnly = True
        Me.txtShunyuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtShunyuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeiritsu.TabIndex = 67
        Me.txtShunyuwariZeiritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShunyuwariZeiritsu.Value = Nothing
        '
        'txtShotokuwariZeiritsu
        '
        Me.txtShotokuwariZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.Location = New System.Drawing.Point(304, 1566)
        Me.txtShotokuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShotokuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.Name = "txtShotokuwariZeiritsu"
        Me.txtShotokuwariZeiritsu.ReadOnly = True
        Me.txtShotokuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtShotokuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.TabIndex = 66
        Me.txtShotokuwariZeiritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuwariZeiritsu.Value = Nothing
        '
        'txtD1Shotokuwari400UnderZeiRitsu
        '
        Me.txtD1Shotokuwari400UnderZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1Shotokuwari400UnderZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari400UnderZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari400UnderZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiRitsu.Location = New System.Drawing.Point(304, 439)
        Me.txtD1Shotokuwari400UnderZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1Shotokuwari400UnderZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiRitsu.Name = "txtD1Shotokuwari400UnderZeiRitsu"
        Me.txtD1Shotokuwari400UnderZeiRitsu.ReadOnly = True
        Me.txtD1Shotokuwari400UnderZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari400UnderZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1Shotokuwari400UnderZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiRitsu.TabIndex = 36
        Me.txtD1Shotokuwari400UnderZeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari400UnderZeiRitsu.Value = Nothing
        '
        'txtD1Shotokuwari800OverZeiRitsu
        '
        Me.txtD1Shotokuwari800OverZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1Shotokuwari800OverZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverZeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari800OverZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800OverZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800OverZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800OverZeiRitsu.Location = New System.Drawing.Point(304, 503)
        Me.txtD1Shotokuwari800OverZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1Shotokuwari800OverZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverZeiRitsu.Name = "txtD1Shotokuwari800OverZeiRitsu"
        Me.txtD1Shotokuwari800OverZeiRitsu.ReadOnly = True
        Me.txtD1Shotokuwari800OverZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari800OverZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1Shotokuwari800OverZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiRitsu.TabIndex = 38
        Me.txtD1Shotokuwari800OverZeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari800OverZeiRitsu.Value = Nothing
        '
        'txtD1Shotokuwari800UnderZeiRitsu
        '
        Me.txtD1Shotokuwari800UnderZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1Shotokuwari800UnderZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari800UnderZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800UnderZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiRitsu.Location = New System.Drawing.Point(304, 471)
        Me.txtD1Shotokuwari800UnderZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1Shotokuwari800UnderZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiRitsu.Name = "txtD1Shotokuwari800UnderZeiRitsu"
        Me.txtD1Shotokuwari800UnderZeiRitsu.ReadOnly = True
        Me.txtD1Shotokuwari800UnderZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari800UnderZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1Shotokuwari800UnderZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiRitsu.TabIndex = 37
        Me.txtD1Shotokuwari800UnderZeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari800UnderZeiRitsu.Value = Nothing
        '
        'txtD1ShotokuwariKeigenZeiRitsu
        '
        Me.txtD1ShotokuwariKeigenZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ShotokuwariKeigenZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShotokuwariKeigenZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKeigenZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiRitsu.Location = New System.Drawing.Point(304, 567)
        Me.txtD1ShotokuwariKeigenZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1ShotokuwariKeigenZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiRitsu.Name = "txtD1ShotokuwariKeigenZeiRitsu"
        Me.txtD1ShotokuwariKeigenZeiRitsu.ReadOnly = True
        Me.txtD1ShotokuwariKeigenZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuwariKeigenZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ShotokuwariKeigenZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiRitsu.TabIndex = 39
        Me.txtD1ShotokuwariKeigenZeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShotokuwariKeigenZeiRitsu.Value = Nothing
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine139.Location = New System.Drawing.Point(509, 688)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(315, 1)
        Me.JalnorexLine139.TabIndex = 3200
        Me.JalnorexLine139.TabStop = False
        '
        'ItemNumberLabel74
        '
        Me.ItemNumberLabel74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel74.IsEllipse = True
        Me.ItemNumberLabel74.Location = New System.Drawing.Point(110, 1791)
        Me.ItemNumberLabel74.Name = "ItemNumberLabel74"
        Me.ItemNumberLabel74.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel74.TabIndex = 3198
        Me.ItemNumberLabel74.TabStop = False
        Me.ItemNumberLabel74.Text = "75"
        Me.ItemNumberLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.Location = New System.Drawing.Point(509, 881)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(315, 1)
        Me.JalnorexLine80.TabIndex = 3197
        Me.JalnorexLine80.TabStop = False
        '
        'lblKojoChokaKasanGaku
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKojoChokaKasanGaku.Appearance = appearance13
        Me.lblKojoChokaKasanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoChokaKasanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoChokaKasanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoChokaKasanGaku.Location = New System.Drawing.Point(512, 661)
        Me.lblKojoChokaKasanGaku.Name = "lblKojoChokaKasanGaku"
        Me.lblKojoChokaKasanGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKojoChokaKasanGaku.TabIndex = 3196
        Me.lblKojoChokaKasanGaku.Text = "税額控除超過額相当額の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算額"
        '
        'JalnorexLine214
        '
        Me.JalnorexLine214.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    End Sub
End Class
End Namespace
