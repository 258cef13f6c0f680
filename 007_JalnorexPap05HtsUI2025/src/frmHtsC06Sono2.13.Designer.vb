Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'txtD1Shotokuwari800UnderZeiGaku
        '
        Me.txtD1Shotokuwari800UnderZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtD1Shotokuwari800UnderZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800UnderZeiGaku.Name = "txtD1Shotokuwari800UnderZeiGaku"
        Me.txtD1Shotokuwari800UnderZeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800UnderZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari800UnderZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800UnderZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiGaku.TabIndex = 67
        Me.txtD1Shotokuwari800UnderZeiGaku.TabStop = False
        Me.txtD1Shotokuwari800UnderZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari800UnderZeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari800OverZeiGaku
        '
        Me.txtD1Shotokuwari800OverZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtD1Shotokuwari800OverZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800OverZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800OverZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800OverZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverZeiGaku.Location = New System.Drawing.Point(392, 503)
        Me.txtD1Shotokuwari800OverZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800OverZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800OverZeiGaku.Name = "txtD1Shotokuwari800OverZeiGaku"
        Me.txtD1Shotokuwari800OverZeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800OverZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari800OverZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800OverZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiGaku.TabIndex = 72
        Me.txtD1Shotokuwari800OverZeiGaku.TabStop = False
        Me.txtD1Shotokuwari800OverZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari800OverZeiGaku.Value = Nothing
        '
        'txtD1ShotokuwariKeigenZeiGaku
        '
        Me.txtD1ShotokuwariKeigenZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtD1ShotokuwariKeigenZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKeigenZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariKeigenZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKeigenZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiGaku.Location = New System.Drawing.Point(392, 567)
        Me.txtD1ShotokuwariKeigenZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKeigenZeiGaku.Name = "txtD1ShotokuwariKeigenZeiGaku"
        Me.txtD1ShotokuwariKeigenZeiGaku.ReadOnly = True
        Me.txtD1ShotokuwariKeigenZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShotokuwariKeigenZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKeigenZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiGaku.TabIndex = 75
        Me.txtD1ShotokuwariKeigenZeiGaku.TabStop = False
        Me.txtD1ShotokuwariKeigenZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariKeigenZeiGaku.Value = Nothing
        '
        'txtKazeiStandardSpecialKojoGaku
        '
        Me.txtKazeiStandardSpecialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardSpecialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardSpecialKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKazeiStandardSpecialKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardSpecialKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardSpecialKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardSpecialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardSpecialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardSpecialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardSpecialKojoGaku.Location = New System.Drawing.Point(712, 439)
        Me.txtKazeiStandardSpecialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardSpecialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardSpecialKojoGaku.Name = "txtKazeiStandardSpecialKojoGaku"
        Me.txtKazeiStandardSpecialKojoGaku.ReadOnly = True
        Me.txtKazeiStandardSpecialKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardSpecialKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiStandardSpecialKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardSpecialKojoGaku.TabIndex = 24
        Me.txtKazeiStandardSpecialKojoGaku.TabStop = False
        Me.txtKazeiStandardSpecialKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardSpecialKojoGaku.Value = Nothing
        '
        'txtKazeiStandardKampuKojoGaku
        '
        Me.txtKazeiStandardKampuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardKampuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardKampuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKazeiStandardKampuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardKampuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardKampuKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardKampuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardKampuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardKampuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardKampuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardKampuKojoGaku.Location = New System.Drawing.Point(712, 471)
        Me.txtKazeiStandardKampuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardKampuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardKampuKojoGaku.Name = "txtKazeiStandardKampuKojoGaku"
        Me.txtKazeiStandardKampuKojoGaku.ReadOnly = True
        Me.txtKazeiStandardKampuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardKampuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiStandardKampuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardKampuKojoGaku.TabIndex = 26
        Me.txtKazeiStandardKampuKojoGaku.TabStop = False
        Me.txtKazeiStandardKampuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardKampuKojoGaku.Value = Nothing
        '
        'txtKazeiHojinZei
        '
        Me.txtKazeiHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKazeiHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHojinZei.Location = New System.Drawing.Point(712, 535)
        Me.txtKazeiHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHojinZei.Name = "txtKazeiHojinZei"
        Me.txtKazeiHojinZei.ReadOnly = True
        Me.txtKazeiHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHojinZei.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHojinZei.TabIndex = 28
        Me.txtKazeiHojinZei.TabStop = False
        Me.txtKazeiHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiHojinZei.Value = Nothing
        '
        'txtBunkatsuKazeiGaku
        '
        Me.txtBunkatsuKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBunkatsuKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBunkatsuKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtBunkatsuKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBunkatsuKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBunkatsuKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtBunkatsuKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBunkatsuKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBunkatsuKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBunkatsuKazeiGaku.Location = New System.Drawing.Point(712, 568)
        Me.txtBunkatsuKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBunkatsuKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBunkatsuKazeiGaku.Name = "txtBunkatsuKazeiGaku"
        Me.txtBunkatsuKazeiGaku.ReadOnly = True
        Me.txtBunkatsuKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBunkatsuKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtBunkatsuKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKazeiGaku.TabIndex = 29
        Me.txtBunkatsuKazeiGaku.TabStop = False
        Me.txtBunkatsuKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBunkatsuKazeiGaku.Value = Nothing
        '
        'txtHojinZeiwariGaku
        '
        Me.txtHojinZeiwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtHojinZeiwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZeiwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiwariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZeiwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiwariGaku.Location = New System.Drawing.Point(712, 600)
        Me.txtHojinZeiwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiwariGaku.Name = "txtHojinZeiwariGaku"
        Me.txtHojinZeiwariGaku.ReadOnly = True
        Me.txtHojinZeiwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtHojinZeiwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiwariGaku.TabIndex = 31
        Me.txtHojinZeiwariGaku.TabStop = False
        Me.txtHojinZeiwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiwariGaku.Value = Nothing
        '
        'txtSashihikiHojinZeiwariGaku
        '
        Me.txtSashihikiHojinZeiwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinZeiwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiHojinZeiwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtSashihikiHojinZeiwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiHojinZeiwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinZeiwariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiHojinZeiwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeiwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiHojinZeiwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeiwariGaku.Location = New System.Drawing.Point(711, 791)
        Me.txtSashihikiHojinZeiwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiHojinZeiwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiHojinZeiwariGaku.Name = "txtSashihikiHojinZeiwariGaku"
        Me.txtSashihikiHojinZeiwariGaku.ReadOnly = True
        Me.txtSashihikiHojinZeiwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiHojinZeiwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiHojinZeiwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeiwariGaku.TabIndex = 35
        Me.txtSashihikiHojinZeiwariGaku.TabStop = False
        Me.txtSashihikiHojinZeiwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiHojinZeiwariGaku.Value = Nothing
        '
        'txtKintowariNofuKintowariGaku
        '
        Me.txtKintowariNofuKintowariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariNofuKintowariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariNofuKintowariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKintowariNofuKintowariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintowariNofuKintowariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariNofuKintowariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKintowariNofuKintowariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariNofuKintowariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariNofuKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintowariNofuKintowariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariNofuKintowariGaku.Location = New System.Drawing.Point(711, 1014)
        Me.txtKintowariNofuKintowariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariNofuKintowariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariNofuKintowariGaku.Name = "txtKintowariNofuKintowariGaku"
        Me.txtKintowariNofuKintowariGaku.ReadOnly = True
        Me.txtKintowariNofuKintowariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintowariNofuKintowariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKintowariNofuKintowariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariNofuKintowariGaku.TabIndex = 46
        Me.txtKintowariNofuKintowariGaku.TabStop = False
        Me.txtKintowariNofuKintowariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintowariNofuKintowariGaku.Value = Nothing
        '
        'txtSashihikiDofukenminZei
        '
        Me.txtSashihikiDofukenminZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiDofukenminZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiDofukenminZei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtSashihikiDofukenminZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiDofukenminZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiDofukenminZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiDofukenminZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiDofukenminZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiDofukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiDofukenminZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiDofukenminZei.Location = New System.Drawing.Point(711, 1110)
        Me.txtSashihikiDofukenminZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiDofukenminZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiDofukenminZei.Name = "txtSashihikiDofukenminZei"
        Me.txtSashihikiDofukenminZei.ReadOnly = True
        Me.txtSashihikiDofukenminZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiDofukenminZei.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiDofukenminZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiDofukenminZei.TabIndex = 49
        Me.txtSashihikiDofukenminZei.TabStop = False
        Me.txtSashihikiDofukenminZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiDofukenminZei.Value = Nothing
        '
        'txtTokyoSpecialKazeiGaku
        '
        Me.txtTokyoSpecialKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokyoSpecialKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoSpecialKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtTokyoSpecialKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokyoSpecialKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoSpecialKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoSpecialKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoSpecialKazeiGaku.Location = New System.Drawing.Point(711, 1143)
        Me.txtTokyoSpecialKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokyoSpecialKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokyoSpecialKazeiGaku.Name = "txtTokyoSpecialKazeiGaku"
        Me.txtTokyoSpecialKazeiGaku.ReadOnly = True
        Me.txtTokyoSpecialKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokyoSpecialKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTokyoSpecialKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiGaku.TabIndex = 50
        Me.txtTokyoSpecialKazeiGaku.TabStop = False
        Me.txtTokyoSpecialKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokyoSpecialKazeiGaku.Value = Nothing
        '
        'txtTokyoSpecialKazeiZei
        '
        Me.txtTokyoSpecialKazeiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokyoSpecialKazeiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoSpecialKazeiZei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtTokyoSpecialKazeiZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokyoSpecialKazeiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoSpecialKazeiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoSpecialKazeiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoSpecialKazeiZei.Location = New System.Drawing.Point(711, 1175)
        Me.txtTokyoSpecialKazeiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokyoSpecialKazeiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokyoSpecialKazeiZei.Name = "txtTokyoSpecialKazeiZei"
        Me.txtTokyoSpecialKazeiZei.ReadOnly = True
        Me.txtTokyoSpecialKazeiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.IncDec, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokyoSpecialKazeiZei.Size = New System.Drawing.Size(108, 20)
        Me.txtTokyoSpecialKazeiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiZei.TabIndex = 52
        Me.txtTokyoSpecialKazeiZei.TabStop = False
        Me.txtTokyoSpecialKazeiZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokyoSpecialKazeiZei.Value = Nothing
        '
        'txtTokyoshichosonKazeiGaku
        '
        Me.txtTokyoshichosonKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokyoshichosonKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoshichosonKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtTokyoshichosonKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokyoshichosonKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoshichosonKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoshichosonKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoshichosonKazeiGaku.Location = New System.Drawing.Point(711, 1207)
        Me.txtTokyoshichosonKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokyoshichosonKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    End Sub

End Class
