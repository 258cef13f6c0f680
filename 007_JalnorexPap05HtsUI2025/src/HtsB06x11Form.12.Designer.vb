Partial Public Class frmHtsB06x11
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'txtUriageKin5
        '
        Me.txtUriageKin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageKin5.Size = New System.Drawing.Size(109, 21)
        Me.txtUriageKin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin5.TabIndex = 64
        Me.txtUriageKin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageKin5.Value = Nothing
        '
        'txtKaiteiUriage4
        '
        Me.txtKaiteiUriage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriage4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKaiteiUriage4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriage4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage4.Location = New System.Drawing.Point(676, 884)
        Me.txtKaiteiUriage4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriage4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriage4.Name = "txtKaiteiUriage4"
        Me.txtKaiteiUriage4.ReadOnly = True
        Me.txtKaiteiUriage4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaiteiUriage4.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriage4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage4.TabIndex = 61
        Me.txtKaiteiUriage4.TabStop = False
        Me.txtKaiteiUriage4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriage4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriage4.Value = Nothing
        '
        'txtUriageJigyoNendo4To
        '
        Me.txtUriageJigyoNendo4To.ButtonWidth = 14
        Me.txtUriageJigyoNendo4To.Day = 0
        Me.txtUriageJigyoNendo4To.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo4To.Era = "令和"
        Me.txtUriageJigyoNendo4To.EraNumber = 5
        Me.txtUriageJigyoNendo4To.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo4To.EraSetting = True
        Me.txtUriageJigyoNendo4To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo4To.Location = New System.Drawing.Point(60, 895)
        Me.txtUriageJigyoNendo4To.Month = 0
        Me.txtUriageJigyoNendo4To.Name = "txtUriageJigyoNendo4To"
        Me.txtUriageJigyoNendo4To.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo4To.TabIndex = 57
        Me.txtUriageJigyoNendo4To.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo4To.Year = 0
        '
        'txtUriageJigyoNendo4From
        '
        Me.txtUriageJigyoNendo4From.ButtonWidth = 14
        Me.txtUriageJigyoNendo4From.Day = 0
        Me.txtUriageJigyoNendo4From.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo4From.Era = "令和"
        Me.txtUriageJigyoNendo4From.EraNumber = 5
        Me.txtUriageJigyoNendo4From.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo4From.EraSetting = True
        Me.txtUriageJigyoNendo4From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo4From.Location = New System.Drawing.Point(60, 871)
        Me.txtUriageJigyoNendo4From.Month = 0
        Me.txtUriageJigyoNendo4From.Name = "txtUriageJigyoNendo4From"
        Me.txtUriageJigyoNendo4From.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo4From.TabIndex = 56
        Me.txtUriageJigyoNendo4From.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo4From.Year = 0
        '
        'txtUriageTogaiGetsusu4
        '
        Me.txtUriageTogaiGetsusu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtUriageTogaiGetsusu4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUriageTogaiGetsusu4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUriageTogaiGetsusu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageTogaiGetsusu4.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu4.Location = New System.Drawing.Point(522, 872)
        Me.txtUriageTogaiGetsusu4.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtUriageTogaiGetsusu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu4.Name = "txtUriageTogaiGetsusu4"
        Me.txtUriageTogaiGetsusu4.ReadOnly = True
        Me.txtUriageTogaiGetsusu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageTogaiGetsusu4.Size = New System.Drawing.Size(23, 18)
        Me.txtUriageTogaiGetsusu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu4.TabIndex = 59
        Me.txtUriageTogaiGetsusu4.TabStop = False
        Me.txtUriageTogaiGetsusu4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageTogaiGetsusu4.Value = Nothing
        '
        'txtRenketsuGetsusu4
        '
        Me.txtRenketsuGetsusu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtRenketsuGetsusu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuGetsusu4.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu4.Location = New System.Drawing.Point(522, 898)
        Me.txtRenketsuGetsusu4.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtRenketsuGetsusu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu4.Name = "txtRenketsuGetsusu4"
        Me.txtRenketsuGetsusu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRenketsuGetsusu4.Size = New System.Drawing.Size(23, 18)
        Me.txtRenketsuGetsusu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu4.TabIndex = 60
        Me.txtRenketsuGetsusu4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRenketsuGetsusu4.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(516, 894)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine15.TabIndex = 2040
        Me.JalnorexLine15.TabStop = False
        '
        'txtUriageKin4
        '
        Me.txtUriageKin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKin4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtUriageKin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin4.Location = New System.Drawing.Point(286, 884)
        Me.txtUriageKin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUriageKin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUriageKin4.Name = "txtUriageKin4"
        Me.txtUriageKin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageKin4.Size = New System.Drawing.Size(109, 21)
        Me.txtUriageKin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin4.TabIndex = 58
        Me.txtUriageKin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageKin4.Value = Nothing
        '
        'txtKaiteiUriage3
        '
        Me.txtKaiteiUriage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriage3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKaiteiUriage3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriage3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage3.Location = New System.Drawing.Point(676, 830)
        Me.txtKaiteiUriage3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriage3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriage3.Name = "txtKaiteiUriage3"
        Me.txtKaiteiUriage3.ReadOnly = True
        Me.txtKaiteiUriage3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaiteiUriage3.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriage3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage3.TabIndex = 55
        Me.txtKaiteiUriage3.TabStop = False
        Me.txtKaiteiUriage3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriage3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriage3.Value = Nothing
        '
        'txtUriageJigyoNendo3To
        '
        Me.txtUriageJigyoNendo3To.ButtonWidth = 14
        Me.txtUriageJigyoNendo3To.Day = 0
        Me.txtUriageJigyoNendo3To.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo3To.Era = "令和"
        Me.txtUriageJigyoNendo3To.EraNumber = 5
        Me.txtUriageJigyoNendo3To.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo3To.EraSetting = True
        Me.txtUriageJigyoNendo3To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo3To.Location = New System.Drawing.Point(60, 841)
        Me.txtUriageJigyoNendo3To.Month = 0
        Me.txtUriageJigyoNendo3To.Name = "txtUriageJigyoNendo3To"
        Me.txtUriageJigyoNendo3To.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo3To.TabIndex = 51
        Me.txtUriageJigyoNendo3To.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo3To.Year = 0
        '
        'txtUriageJigyoNendo3From
        '
        Me.txtUriageJigyoNendo3From.ButtonWidth = 14
        Me.txtUriageJigyoNendo3From.Day = 0
        Me.txtUriageJigyoNendo3From.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo3From.Era = "令和"
        Me.txtUriageJigyoNendo3From.EraNumber = 5
        Me.txtUriageJigyoNendo3From.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo3From.EraSetting = True
        Me.txtUriageJigyoNendo3From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo3From.Location = New System.Drawing.Point(60, 817)
        Me.txtUriageJigyoNendo3From.Month = 0
        Me.txtUriageJigyoNendo3From.Name = "txtUriageJigyoNendo3From"
        Me.txtUriageJigyoNendo3From.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo3From.TabIndex = 50
        Me.txtUriageJigyoNendo3From.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo3From.Year = 0
        '
        'txtUriageTogaiGetsusu3
        '
        Me.txtUriageTogaiGetsusu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtUriageTogaiGetsusu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUriageTogaiGetsusu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUriageTogaiGetsusu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageTogaiGetsusu3.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu3.Location = New System.Drawing.Point(522, 818)
        Me.txtUriageTogaiGetsusu3.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtUriageTogaiGetsusu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu3.Name = "txtUriageTogaiGetsusu3"
        Me.txtUriageTogaiGetsusu3.ReadOnly = True
        Me.txtUriageTogaiGetsusu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageTogaiGetsusu3.Size = New System.Drawing.Size(23, 18)
        Me.txtUriageTogaiGetsusu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu3.TabIndex = 53
        Me.txtUriageTogaiGetsusu3.TabStop = False
        Me.txtUriageTogaiGetsusu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageTogaiGetsusu3.Value = Nothing
        '
        'txtRenketsuGetsusu3
        '
        Me.txtRenketsuGetsusu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtRenketsuGetsusu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuGetsusu3.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu3.Location = New System.Drawing.Point(522, 844)
        Me.txtRenketsuGetsusu3.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtRenketsuGetsusu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu3.Name = "txtRenketsuGetsusu3"
        Me.txtRenketsuGetsusu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRenketsuGetsusu3.Size = New System.Drawing.Size(23, 18)
        Me.txtRenketsuGetsusu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu3.TabIndex = 54
        Me.txtRenketsuGetsusu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRenketsuGetsusu3.Value = Nothing
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(516, 840)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine16.TabIndex = 2033
        Me.JalnorexLine16.TabStop = False
        '
        'txtUriageKin3
        '
        Me.txtUriageKin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKin3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtUriageKin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin3.Location = New System.Drawing.Point(286, 830)
        Me.txtUriageKin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUriageKin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUriageKin3.Name = "txtUriageKin3"
        Me.txtUriageKin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageKin3.Size = New System.Drawing.Size(109, 21)
        Me.txtUriageKin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin3.TabIndex = 52
        Me.txtUriageKin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageKin3.Value = Nothing
        '
        'txtKaiteiUriage2
        '
        Me.txtKaiteiUriage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriage2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKaiteiUriage2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriage2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage2.Location = New System.Drawing.Point(676, 776)
        Me.txtKaiteiUriage2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriage2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriage2.Name = "txtKaiteiUriage2"
        Me.txtKaiteiUriage2.ReadOnly = True
        Me.txtKaiteiUriage2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaiteiUriage2.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriage2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage2.TabIndex = 49
        Me.txtKaiteiUriage2.TabStop = False
        Me.txtKaiteiUriage2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriage2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriage2.Value = Nothing
        '
        'txtUriageJigyoNendo2To
        '
        Me.txtUriageJigyoNendo2To.ButtonWidth = 14
        Me.txtUriageJigyoNendo2To.Day = 0
        Me.txtUriageJigyoNendo2To.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo2To.Era = "令和"
        Me.txtUriageJigyoNendo2To.EraNumber = 5
        Me.txtUriageJigyoNendo2To.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo2To.EraSetting = True
        Me.txtUriageJigyoNendo2To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo2To.Location = New System.Drawing.Point(60, 787)
        Me.txtUriageJigyoNendo2To.Month = 0
        Me.txtUriageJigyoNendo2To.Name = "txtUriageJigyoNendo2To"
        Me.txtUriageJigyoNendo2To.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo2To.TabIndex = 45
        Me.txtUriageJigyoNendo2To.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo2To.Year = 0
        '
        'txtUriageJigyoNendo2From
        '
        Me.txtUriageJigyoNendo2From.ButtonWidth = 14
        Me.txtUriageJigyoNendo2From.Day = 0
        Me.txtUriageJigyoNendo2From.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo2From.Era = "令和"
        Me.txtUriageJigyoNendo2From.EraNumber = 5
        Me.txtUriageJigyoNendo2From.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo2From.EraSetting = True
        Me.txtUriageJigyoNendo2From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo2From.Location = New System.Drawing.Point(60, 763)
        Me.txtUriageJigyoNendo2From.Month = 0
        Me.txtUriageJigyoNendo2From.Name = "txtUriageJigyoNendo2From"
        Me.txtUriageJigyoNendo2From.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo2From.TabIndex = 44
        Me.txtUriageJigyoNendo2From.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo2From.Year = 0
        '
        'txtUriageTogaiGetsusu2
        '
        Me.txtUriageTogaiGetsusu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtUriageTogaiGetsusu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUriageTogaiGetsusu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUriageTogaiGetsusu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageTogaiGetsusu2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu2.Location = New System.Drawing.Point(522, 764)
        Me.txtUriageTogaiGetsusu2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtUriageTogaiGetsusu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu2.Name = "txtUriageTogaiGetsusu2"
        Me.txtUriageTogaiGetsusu2.ReadOnly = True
        Me.txtUriageTogaiGetsusu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageTogaiGetsusu2.Size = New System.Drawing.Size(23, 18)
        Me.txtUriageTogaiGetsusu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu2.TabIndex = 47
        Me.txtUriageTogaiGetsusu2.TabStop = False
        Me.txtUriageTogaiGetsusu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageTogaiGetsusu2.Value = Nothing
        '
        'txtRenketsuGetsusu2
        '
        Me.txtRenketsuGetsusu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtRenketsuGetsusu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuGetsusu2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu2.Location = New System.Drawing.Point(522, 790)
        Me.txtRenketsuGetsusu2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtRenketsuGetsusu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu2.Name = "txtRenketsuGetsusu2"
        Me.txtRenketsuGetsusu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRenketsuGetsusu2.Size = New System.Drawing.Size(23, 18)
        Me.txtRenketsuGetsusu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu2.TabIndex = 48
        Me.txtRenketsuGetsusu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRenketsuGetsusu2.Value = Nothing
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(516, 786)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine1.TabIndex = 2026

    End Sub

End Class
