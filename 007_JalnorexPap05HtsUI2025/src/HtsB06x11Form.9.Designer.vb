Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''コード エディターを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtChoseiRenketsuGetsusu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiRenketsuGetsusu5.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu5.Location = New System.Drawing.Point(522, 384)
        Me.txtChoseiRenketsuGetsusu5.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu5.Name = "txtChoseiRenketsuGetsusu5"
        Me.txtChoseiRenketsuGetsusu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiRenketsuGetsusu5.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiRenketsuGetsusu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu5.TabIndex = 28
        Me.txtChoseiRenketsuGetsusu5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiRenketsuGetsusu5.Value = Nothing
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine121.Location = New System.Drawing.Point(516, 380)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine121.TabIndex = 2134
        Me.JalnorexLine121.TabStop = False
        '
        'txtChoseiKin5
        '
        Me.txtChoseiKin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin5.Location = New System.Drawing.Point(286, 370)
        Me.txtChoseiKin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKin5.Name = "txtChoseiKin5"
        Me.txtChoseiKin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKin5.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin5.TabIndex = 26
        Me.txtChoseiKin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKin5.Value = Nothing
        '
        'txtChoseiKaiteiShikenGaku4
        '
        Me.txtChoseiKaiteiShikenGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKaiteiShikenGaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku4.Location = New System.Drawing.Point(676, 316)
        Me.txtChoseiKaiteiShikenGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGaku4.Name = "txtChoseiKaiteiShikenGaku4"
        Me.txtChoseiKaiteiShikenGaku4.ReadOnly = True
        Me.txtChoseiKaiteiShikenGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKaiteiShikenGaku4.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku4.TabIndex = 23
        Me.txtChoseiKaiteiShikenGaku4.TabStop = False
        Me.txtChoseiKaiteiShikenGaku4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtChoseiKaiteiShikenGaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKaiteiShikenGaku4.Value = Nothing
        '
        'txtChoseiJigyoNendo4To
        '
        Me.txtChoseiJigyoNendo4To.ButtonWidth = 14
        Me.txtChoseiJigyoNendo4To.Day = 0
        Me.txtChoseiJigyoNendo4To.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo4To.Era = "令和"
        Me.txtChoseiJigyoNendo4To.EraNumber = 5
        Me.txtChoseiJigyoNendo4To.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo4To.EraSetting = True
        Me.txtChoseiJigyoNendo4To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo4To.Location = New System.Drawing.Point(60, 327)
        Me.txtChoseiJigyoNendo4To.Month = 0
        Me.txtChoseiJigyoNendo4To.Name = "txtChoseiJigyoNendo4To"
        Me.txtChoseiJigyoNendo4To.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo4To.TabIndex = 19
        Me.txtChoseiJigyoNendo4To.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo4To.Year = 0
        '
        'txtChoseiJigyoNendo4From
        '
        Me.txtChoseiJigyoNendo4From.ButtonWidth = 14
        Me.txtChoseiJigyoNendo4From.Day = 0
        Me.txtChoseiJigyoNendo4From.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo4From.Era = "令和"
        Me.txtChoseiJigyoNendo4From.EraNumber = 5
        Me.txtChoseiJigyoNendo4From.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo4From.EraSetting = True
        Me.txtChoseiJigyoNendo4From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo4From.Location = New System.Drawing.Point(60, 303)
        Me.txtChoseiJigyoNendo4From.Month = 0
        Me.txtChoseiJigyoNendo4From.Name = "txtChoseiJigyoNendo4From"
        Me.txtChoseiJigyoNendo4From.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo4From.TabIndex = 18
        Me.txtChoseiJigyoNendo4From.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo4From.Year = 0
        '
        'txtChoseiTogaiGetsusu4
        '
        Me.txtChoseiTogaiGetsusu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiTogaiGetsusu4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiTogaiGetsusu4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiTogaiGetsusu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiTogaiGetsusu4.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu4.Location = New System.Drawing.Point(522, 304)
        Me.txtChoseiTogaiGetsusu4.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu4.Name = "txtChoseiTogaiGetsusu4"
        Me.txtChoseiTogaiGetsusu4.ReadOnly = True
        Me.txtChoseiTogaiGetsusu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiTogaiGetsusu4.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiTogaiGetsusu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu4.TabIndex = 21
        Me.txtChoseiTogaiGetsusu4.TabStop = False
        Me.txtChoseiTogaiGetsusu4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiTogaiGetsusu4.Value = Nothing
        '
        'txtChoseiRenketsuGetsusu4
        '
        Me.txtChoseiRenketsuGetsusu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiRenketsuGetsusu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiRenketsuGetsusu4.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu4.Location = New System.Drawing.Point(522, 330)
        Me.txtChoseiRenketsuGetsusu4.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu4.Name = "txtChoseiRenketsuGetsusu4"
        Me.txtChoseiRenketsuGetsusu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiRenketsuGetsusu4.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiRenketsuGetsusu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu4.TabIndex = 22
        Me.txtChoseiRenketsuGetsusu4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiRenketsuGetsusu4.Value = Nothing
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine122.Location = New System.Drawing.Point(516, 326)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine122.TabIndex = 2127
        Me.JalnorexLine122.TabStop = False
        '
        'txtChoseiKin4
        '
        Me.txtChoseiKin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin4.Location = New System.Drawing.Point(286, 316)
        Me.txtChoseiKin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKin4.Name = "txtChoseiKin4"
        Me.txtChoseiKin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKin4.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin4.TabIndex = 20
        Me.txtChoseiKin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKin4.Value = Nothing
        '
        'txtChoseiKaiteiShikenGaku3
        '
        Me.txtChoseiKaiteiShikenGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKaiteiShikenGaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku3.Location = New System.Drawing.Point(676, 262)
        Me.txtChoseiKaiteiShikenGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGaku3.Name = "txtChoseiKaiteiShikenGaku3"
        Me.txtChoseiKaiteiShikenGaku3.ReadOnly = True
        Me.txtChoseiKaiteiShikenGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKaiteiShikenGaku3.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku3.TabIndex = 17
        Me.txtChoseiKaiteiShikenGaku3.TabStop = False
        Me.txtChoseiKaiteiShikenGaku3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtChoseiKaiteiShikenGaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKaiteiShikenGaku3.Value = Nothing
        '
        'txtChoseiJigyoNendo3To
        '
        Me.txtChoseiJigyoNendo3To.ButtonWidth = 14
        Me.txtChoseiJigyoNendo3To.Day = 0
        Me.txtChoseiJigyoNendo3To.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo3To.Era = "令和"
        Me.txtChoseiJigyoNendo3To.EraNumber = 5
        Me.txtChoseiJigyoNendo3To.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo3To.EraSetting = True
        Me.txtChoseiJigyoNendo3To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo3To.Location = New System.Drawing.Point(60, 273)
        Me.txtChoseiJigyoNendo3To.Month = 0
        Me.txtChoseiJigyoNendo3To.Name = "txtChoseiJigyoNendo3To"
        Me.txtChoseiJigyoNendo3To.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo3To.TabIndex = 13
        Me.txtChoseiJigyoNendo3To.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo3To.Year = 0
        '
        'txtChoseiJigyoNendo3From
        '
        Me.txtChoseiJigyoNendo3From.ButtonWidth = 14
        Me.txtChoseiJigyoNendo3From.Day = 0
        Me.txtChoseiJigyoNendo3From.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo3From.Era = "令和"
        Me.txtChoseiJigyoNendo3From.EraNumber = 5
        Me.txtChoseiJigyoNendo3From.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo3From.EraSetting = True
        Me.txtChoseiJigyoNendo3From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo3From.Location = New System.Drawing.Point(60, 249)
        Me.txtChoseiJigyoNendo3From.Month = 0
        Me.txtChoseiJigyoNendo3From.Name = "txtChoseiJigyoNendo3From"
        Me.txtChoseiJigyoNendo3From.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo3From.TabIndex = 12
        Me.txtChoseiJigyoNendo3From.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo3From.Year = 0
        '
        'txtChoseiTogaiGetsusu3
        '
        Me.txtChoseiTogaiGetsusu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiTogaiGetsusu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiTogaiGetsusu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiTogaiGetsusu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiTogaiGetsusu3.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu3.Location = New System.Drawing.Point(522, 250)
        Me.txtChoseiTogaiGetsusu3.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu3.Name = "txtChoseiTogaiGetsusu3"
        Me.txtChoseiTogaiGetsusu3.ReadOnly = True
        Me.txtChoseiTogaiGetsusu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiTogaiGetsusu3.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiTogaiGetsusu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu3.TabIndex = 15
        Me.txtChoseiTogaiGetsusu3.TabStop = False
        Me.txtChoseiTogaiGetsusu3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiTogaiGetsusu3.Value = Nothing
        '
        'txtChoseiRenketsuGetsusu3
        '
        Me.txtChoseiRenketsuGetsusu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiRenketsuGetsusu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiRenketsuGetsusu3.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu3.Location = New System.Drawing.Point(522, 276)
        Me.txtChoseiRenketsuGetsusu3.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu3.Name = "txtChoseiRenketsuGetsusu3"
        Me.txtChoseiRenketsuGetsusu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiRenketsuGetsusu3.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiRenketsuGetsusu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu3.TabIndex = 16
        Me.txtChoseiRenketsuGetsusu3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiRenketsuGetsusu3.Value = Nothing
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine123.Location = New System.Drawing.Point(516, 272)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine123.TabIndex = 2120
        Me.JalnorexLine123.TabStop = False
        '
        'txtChoseiKin3
        '
        Me.txtChoseiKin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin3.Location = New System.Drawing.Point(286, 262)
        Me.txtChoseiKin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKin3.Name = "txtChoseiKin3"
        Me.txtChoseiKin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKin3.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin3.TabIndex = 14
        Me.txtChoseiKin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKin3.Value = Nothing
        '
        'txtChoseiKaiteiShikenGaku2
        '
        Me.txtChoseiKaiteiShikenGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiKaiteiShikenGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku2.Location = New System.Drawing.Point(676, 208)
        Me.txtChoseiKaiteiShikenGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGaku2.Name = "txtChoseiKaiteiShikenGaku2"
        Me.txtChoseiKaiteiShikenGaku2.ReadOnly = True
        Me.txtChoseiKaiteiShikenGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKaiteiShikenGaku2.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku2.TabIndex = 11
        Me.txtChoseiKaiteiShikenGaku2.TabStop = False
        Me.txtChoseiKaiteiShikenGaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtChoseiKaiteiShikenGaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChoseiKaiteiShikenGaku2.Value = Nothing
        '
        'txtChoseiJigyoNendo2To
        '
        Me.txtChoseiJigyoNendo2To.ButtonWidth = 14
        Me.txtChoseiJigyoNendo2To.Day = 0
        Me.txtChoseiJigyoNendo2To.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo2To.Era = "令和"
        Me.txtChoseiJigyoNendo2To.EraNumber = 5
        Me.txtChoseiJigyoNendo2To.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo2To.EraSetting = True
        Me.txtChoseiJigyoNendo2To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo2To.Location = New System.Drawing.Point(60, 219)
        Me.txtChoseiJigyoNendo2To.Month = 0
        Me.txtChoseiJigyoNendo2To.Name = "txtChoseiJigyoNendo2To"
        Me.txtChoseiJigyoNendo2To.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo2To.TabIndex = 7
        Me.txtChoseiJigyoNendo2To.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo2To.Year = 0
        '
        'txtChoseiJigyoNendo2From
        '
        Me.txtChoseiJigyoNendo2From.ButtonWidth = 14
        Me.txtChoseiJigyoNendo2From.Day = 0
        Me.txtChoseiJigyoNendo2From.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo2From.Era = "令和"
        Me.txtChoseiJigyoNendo2From.EraNumber = 5
        Me.txtChoseiJigyoNendo2From.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo2From.EraSetting = True
        Me.txtChoseiJigyoNendo2From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo2From.Location = New System.Drawing.Point(60, 195)
        Me.txtChoseiJigyoNendo2From.Month = 0
        Me.txtChoseiJigyoNendo2From.Name = "txtChoseiJigyoNendo2From"
        Me.txtChoseiJigyoNendo2From.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo2From.TabIndex = 6
        Me.txtChoseiJigyoNendo2From.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo2From.Year = 0
        '
        'txtChoseiTogaiGetsusu2
        '
        Me.txtChoseiTogaiGetsusu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChoseiTogaiGetsusu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiTogaiGetsusu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiTogaiGetsusu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiTogaiGetsusu2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu2.Location = New System.Drawing.Point(522, 196)
        Me.txtChoseiTogaiGetsusu2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})

    End Sub

End Class
