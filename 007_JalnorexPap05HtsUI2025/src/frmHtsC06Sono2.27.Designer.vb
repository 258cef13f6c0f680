Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim lblKojoChokaKasanGaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06Sono2))
        '
        'txtD1FukakachiSogaku
        '
        Me.txtD1FukakachiSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1FukakachiSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1FukakachiSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiSogaku.TabIndex = 3212
        Me.txtD1FukakachiSogaku.TabStop = False
        Me.txtD1FukakachiSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1FukakachiSogaku.Value = Nothing
        '
        'txtD1FukakachiKazeiGaku
        '
        Me.txtD1FukakachiKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1FukakachiKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1FukakachiKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1FukakachiKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiKazeiGaku.Location = New System.Drawing.Point(187, 631)
        Me.txtD1FukakachiKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1FukakachiKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1FukakachiKazeiGaku.Name = "txtD1FukakachiKazeiGaku"
        Me.txtD1FukakachiKazeiGaku.ReadOnly = True
        Me.txtD1FukakachiKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1FukakachiKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1FukakachiKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiKazeiGaku.TabIndex = 3211
        Me.txtD1FukakachiKazeiGaku.TabStop = False
        Me.txtD1FukakachiKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1FukakachiKazeiGaku.Value = Nothing
        '
        'txtD1ShihonSogaku
        '
        Me.txtD1ShihonSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1ShihonSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShihonSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShihonSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonSogaku.Location = New System.Drawing.Point(187, 663)
        Me.txtD1ShihonSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShihonSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShihonSogaku.Name = "txtD1ShihonSogaku"
        Me.txtD1ShihonSogaku.ReadOnly = True
        Me.txtD1ShihonSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShihonSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShihonSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonSogaku.TabIndex = 3210
        Me.txtD1ShihonSogaku.TabStop = False
        Me.txtD1ShihonSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShihonSogaku.Value = Nothing
        '
        'txtD1ShihonKazeiGaku
        '
        Me.txtD1ShihonKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1ShihonKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShihonKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShihonKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonKazeiGaku.Location = New System.Drawing.Point(187, 695)
        Me.txtD1ShihonKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShihonKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShihonKazeiGaku.Name = "txtD1ShihonKazeiGaku"
        Me.txtD1ShihonKazeiGaku.ReadOnly = True
        Me.txtD1ShihonKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShihonKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShihonKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonKazeiGaku.TabIndex = 3209
        Me.txtD1ShihonKazeiGaku.TabStop = False
        Me.txtD1ShihonKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShihonKazeiGaku.Value = Nothing
        '
        'txtD3ShunyuZeiRitsu
        '
        Me.txtD3ShunyuZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShunyuZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD3ShunyuZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShunyuZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShunyuZeiRitsu.Location = New System.Drawing.Point(304, 1014)
        Me.txtD3ShunyuZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ShunyuZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuZeiRitsu.Name = "txtD3ShunyuZeiRitsu"
        Me.txtD3ShunyuZeiRitsu.ReadOnly = True
        Me.txtD3ShunyuZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShunyuZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShunyuZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiRitsu.TabIndex = 45
        Me.txtD3ShunyuZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShunyuZeiRitsu.Value = Nothing
        '
        'txtShunyuwariZeiritsu
        '
        Me.txtShunyuwariZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShunyuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtShunyuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShunyuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShunyuwariZeiritsu.Location = New System.Drawing.Point(304, 1630)
        Me.txtShunyuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShunyuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeiritsu.Name = "txtShunyuwariZeiritsu"
        Me.txtShunyuwariZeiritsu.ReadOnly = True
        Me.txtShunyuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtShunyuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeiritsu.TabIndex = 67
        Me.txtShunyuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuwariZeiritsu.Value = Nothing
        '
        'txtShotokuwariZeiritsu
        '
        Me.txtShotokuwariZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtShotokuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.Location = New System.Drawing.Point(304, 1566)
        Me.txtShotokuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShotokuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.Name = "txtShotokuwariZeiritsu"
        Me.txtShotokuwariZeiritsu.ReadOnly = True
        Me.txtShotokuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtShotokuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.TabIndex = 66
        Me.txtShotokuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuwariZeiritsu.Value = Nothing
        '
        'txtD1Shotokuwari400UnderZeiRitsu
        '
        Me.txtD1Shotokuwari400UnderZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1Shotokuwari400UnderZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1Shotokuwari400UnderZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari400UnderZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiRitsu.Location = New System.Drawing.Point(304, 439)
        Me.txtD1Shotokuwari400UnderZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1Shotokuwari400UnderZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiRitsu.Name = "txtD1Shotokuwari400UnderZeiRitsu"
        Me.txtD1Shotokuwari400UnderZeiRitsu.ReadOnly = True
        Me.txtD1Shotokuwari400UnderZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari400UnderZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1Shotokuwari400UnderZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiRitsu.TabIndex = 36
        Me.txtD1Shotokuwari400UnderZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari400UnderZeiRitsu.Value = Nothing
        '
        'txtD1Shotokuwari800OverZeiRitsu
        '
        Me.txtD1Shotokuwari800OverZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1Shotokuwari800OverZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1Shotokuwari800OverZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800OverZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800OverZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800OverZeiRitsu.Location = New System.Drawing.Point(304, 503)
        Me.txtD1Shotokuwari800OverZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1Shotokuwari800OverZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverZeiRitsu.Name = "txtD1Shotokuwari800OverZeiRitsu"
        Me.txtD1Shotokuwari800OverZeiRitsu.ReadOnly = True
        Me.txtD1Shotokuwari800OverZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari800OverZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1Shotokuwari800OverZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiRitsu.TabIndex = 38
        Me.txtD1Shotokuwari800OverZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari800OverZeiRitsu.Value = Nothing
        '
        'txtD1Shotokuwari800UnderZeiRitsu
        '
        Me.txtD1Shotokuwari800UnderZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1Shotokuwari800UnderZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1Shotokuwari800UnderZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800UnderZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiRitsu.Location = New System.Drawing.Point(304, 471)
        Me.txtD1Shotokuwari800UnderZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1Shotokuwari800UnderZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiRitsu.Name = "txtD1Shotokuwari800UnderZeiRitsu"
        Me.txtD1Shotokuwari800UnderZeiRitsu.ReadOnly = True
        Me.txtD1Shotokuwari800UnderZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari800UnderZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1Shotokuwari800UnderZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiRitsu.TabIndex = 37
        Me.txtD1Shotokuwari800UnderZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari800UnderZeiRitsu.Value = Nothing
        '
        'txtD1ShotokuwariKeigenZeiRitsu
        '
        Me.txtD1ShotokuwariKeigenZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ShotokuwariKeigenZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtD1ShotokuwariKeigenZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKeigenZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiRitsu.Location = New System.Drawing.Point(304, 567)
        Me.txtD1ShotokuwariKeigenZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1ShotokuwariKeigenZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiRitsu.Name = "txtD1ShotokuwariKeigenZeiRitsu"
        Me.txtD1ShotokuwariKeigenZeiRitsu.ReadOnly = True
        Me.txtD1ShotokuwariKeigenZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShotokuwariKeigenZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ShotokuwariKeigenZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiRitsu.TabIndex = 39
        Me.txtD1ShotokuwariKeigenZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        'lblNo74
        '
        Me.lblNo74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo74.IsEllipse = True
        Me.lblNo74.Location = New System.Drawing.Point(110, 1791)
        Me.lblNo74.Name = "lblNo74"
        Me.lblNo74.Size = New System.Drawing.Size(20, 20)
        Me.lblNo74.TabIndex = 3198
        Me.lblNo74.TabStop = False
        Me.lblNo74.Text = "75"
        Me.lblNo74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        lblKojoChokaKasanGaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblKojoChokaKasanGaku.Appearance = lblKojoChokaKasanGaku_Appearance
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
        Me.JalnorexLine214.Location = New System.Drawing.Point(2, 1784)
        Me.JalnorexLine214.Name = "JalnorexLine214"
        Me.JalnorexLine214.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine214.TabIndex = 3195
        Me.JalnorexLine214.TabStop = False
        '
        'picEtaxMark
        '
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = CType(resources.GetObject("picEtaxMark.Image"), Object)
        Me.picEtaxMark.Location = New System.Drawing.Point(3, 101)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 3192
        '
        'txtToukiChihohoujin
        '
        Me.txtToukiChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiChihohoujin.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtToukiChihohoujin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToukiChihohoujin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiChihohoujin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtToukiChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtToukiChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.Location = New System.Drawing.Point(140, 1736)
        Me.txtToukiChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiChihohoujin.Name = "txtToukiChihohoujin"
        Me.txtToukiChihohoujin.ReadOnly = True
        Me.txtToukiChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToukiChihohoujin.Size = New System.Drawing.Size(108, 14)
        Me.txtToukiChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.TabIndex = 70
        Me.txtToukiChihohoujin.TabStop = False
        Me.txtToukiChihohoujin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToukiChihohoujin.Value = Nothing
        '
        'NumberLabel26
        '
        Me.NumberLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel26.IsEllipse = True
        Me.NumberLabel26.Location = New System.Drawing.Point(684, 1241)
        Me.NumberLabel26.Name = "lblNo26"
        Me.NumberLabel26.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel26.TabIndex = 3062
        Me.NumberLabel26.TabStop = False
        Me.NumberLabel26.Text = "27"
        Me.NumberLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKakuteiToukiHojinZeiwariGaku
        '
        Me.txtKakuteiToukiHojinZeiwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakuteiToukiHojinZeiwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKakuteiToukiHojinZeiwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKakuteiToukiHojinZeiwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakuteiToukiHojinZeiwariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKakuteiToukiHojinZeiwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiHojinZeiwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariGaku.Location = New System.Drawing.Point(711, 834)
        Me.txtKakuteiToukiHojinZeiwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiHojinZeiwariGaku.Name = "txtKakuteiToukiHojinZeiwariGaku"
        Me.txtKakuteiToukiHojinZeiwariGaku.ReadOnly = True
    End Sub

End Class
