Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute


Partial Public Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' デザイナーで設定されたコンポーネントの初期化を行います
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'txtTokiKojoGaku09
        '
        Me.txtTokiKojoGaku09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku09.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku09.TabIndex = 0
        Me.txtTokiKojoGaku09.TabStop = False
        Me.txtTokiKojoGaku09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku09.Value = Nothing
        '
        'txtTokiKojoGaku08
        '
        Me.txtTokiKojoGaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku08.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku08.Location = New System.Drawing.Point(565, 343)
        Me.txtTokiKojoGaku08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku08.Name = "txtTokiKojoGaku08"
        Me.txtTokiKojoGaku08.ReadOnly = True
        Me.txtTokiKojoGaku08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku08.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku08.TabIndex = 0
        Me.txtTokiKojoGaku08.TabStop = False
        Me.txtTokiKojoGaku08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku08.Value = Nothing
        '
        'txtTokiKojoGaku05
        '
        Me.txtTokiKojoGaku05.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku05.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku05.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku05.Location = New System.Drawing.Point(565, 202)
        Me.txtTokiKojoGaku05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku05.Name = "txtTokiKojoGaku05"
        Me.txtTokiKojoGaku05.ReadOnly = True
        Me.txtTokiKojoGaku05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku05.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku05.TabIndex = 0
        Me.txtTokiKojoGaku05.TabStop = False
        Me.txtTokiKojoGaku05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku05.Value = Nothing
        '
        'txtTokiKojoGaku06
        '
        Me.txtTokiKojoGaku06.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku06.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku06.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku06.Location = New System.Drawing.Point(565, 249)
        Me.txtTokiKojoGaku06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku06.Name = "txtTokiKojoGaku06"
        Me.txtTokiKojoGaku06.ReadOnly = True
        Me.txtTokiKojoGaku06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku06.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku06.TabIndex = 0
        Me.txtTokiKojoGaku06.TabStop = False
        Me.txtTokiKojoGaku06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku06.Value = Nothing
        '
        'txtTokiKojoGaku07
        '
        Me.txtTokiKojoGaku07.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku07.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku07.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku07.Location = New System.Drawing.Point(565, 296)
        Me.txtTokiKojoGaku07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku07.Name = "txtTokiKojoGaku07"
        Me.txtTokiKojoGaku07.ReadOnly = True
        Me.txtTokiKojoGaku07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku07.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku07.TabIndex = 0
        Me.txtTokiKojoGaku07.TabStop = False
        Me.txtTokiKojoGaku07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku07.Value = Nothing
        '
        'txtTokiKojoGaku02
        '
        Me.txtTokiKojoGaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku02.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku02.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku02.Location = New System.Drawing.Point(565, 62)
        Me.txtTokiKojoGaku02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku02.Name = "txtTokiKojoGaku02"
        Me.txtTokiKojoGaku02.ReadOnly = True
        Me.txtTokiKojoGaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku02.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku02.TabIndex = 0
        Me.txtTokiKojoGaku02.TabStop = False
        Me.txtTokiKojoGaku02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku02.Value = Nothing
        '
        'txtTokiKojoGaku03
        '
        Me.txtTokiKojoGaku03.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku03.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku03.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku03.Location = New System.Drawing.Point(565, 108)
        Me.txtTokiKojoGaku03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku03.Name = "txtTokiKojoGaku03"
        Me.txtTokiKojoGaku03.ReadOnly = True
        Me.txtTokiKojoGaku03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku03.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku03.TabIndex = 0
        Me.txtTokiKojoGaku03.TabStop = False
        Me.txtTokiKojoGaku03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku03.Value = Nothing
        '
        'txtTokiKojoGaku04
        '
        Me.txtTokiKojoGaku04.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku04.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoGaku04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku04.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoGaku04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku04.Location = New System.Drawing.Point(565, 154)
        Me.txtTokiKojoGaku04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku04.Name = "txtTokiKojoGaku04"
        Me.txtTokiKojoGaku04.ReadOnly = True
        Me.txtTokiKojoGaku04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGaku04.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoGaku04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku04.TabIndex = 0
        Me.txtTokiKojoGaku04.TabStop = False
        Me.txtTokiKojoGaku04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoGaku04.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 705)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(811, 2)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'txtKojoMisaiGaku01
        '
        Me.txtKojoMisaiGaku01.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiGaku01.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtKojoMisaiGaku01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoMisaiGaku01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku01.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoMisaiGaku01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtKojoMisaiGaku01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku01.Location = New System.Drawing.Point(440, 16)
        Me.txtKojoMisaiGaku01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiGaku01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiGaku01.Name = "txtKojoMisaiGaku01"
        Me.txtKojoMisaiGaku01.ReadOnly = True
        Me.txtKojoMisaiGaku01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMisaiGaku01.Size = New System.Drawing.Size(114, 20)
        Me.txtKojoMisaiGaku01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku01.TabIndex = 0
        Me.txtKojoMisaiGaku01.TabStop = False
        Me.txtKojoMisaiGaku01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMisaiGaku01.Value = Nothing
        '
        'txtTotalKojoMisaiGaku
        '
        Me.txtTotalKojoMisaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoMisaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKojoMisaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTotalKojoMisaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKojoMisaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoMisaiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKojoMisaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoMisaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoMisaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalKojoMisaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoMisaiGaku.Location = New System.Drawing.Point(440, 674)
        Me.txtTotalKojoMisaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKojoMisaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKojoMisaiGaku.Name = "txtTotalKojoMisaiGaku"
        Me.txtTotalKojoMisaiGaku.ReadOnly = True
        Me.txtTotalKojoMisaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalKojoMisaiGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalKojoMisaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoMisaiGaku.TabIndex = 0
        Me.txtTotalKojoMisaiGaku.TabStop = False
        Me.txtTotalKojoMisaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKojoMisaiGaku.Value = Nothing
        '
        'txtTokiKojoMisaiGaku
        '
        Me.txtTokiKojoMisaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoMisaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoMisaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtTokiKojoMisaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoMisaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoMisaiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoMisaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoMisaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoMisaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoMisaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoMisaiGaku.Location = New System.Drawing.Point(440, 531)
        Me.txtTokiKojoMisaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoMisaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoMisaiGaku.Name = "txtTokiKojoMisaiGaku"
        Me.txtTokiKojoMisaiGaku.ReadOnly = True
        Me.txtTokiKojoMisaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoMisaiGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoMisaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoMisaiGaku.TabIndex = 0
        Me.txtTokiKojoMisaiGaku.TabStop = False
        Me.txtTokiKojoMisaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoMisaiGaku.Value = Nothing
        '
        'txtKojoMisaiGaku10
        '
        Me.txtKojoMisaiGaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtKojoMisaiGaku10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoMisaiGaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku10.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoMisaiGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtKojoMisaiGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku10.Location = New System.Drawing.Point(440, 437)
        Me.txtKojoMisaiGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiGaku10.Name = "txtKojoMisaiGaku10"
        Me.txtKojoMisaiGaku10.ReadOnly = True
        Me.txtKojoMisaiGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMisaiGaku10.Size = New System.Drawing.Size(114, 20)
        Me.txtKojoMisaiGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku10.TabIndex = 0
        Me.txtKojoMisaiGaku10.TabStop = False
        Me.txtKojoMisaiGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMisaiGaku10.Value = Nothing
        '
        'txtKojoMisaiGaku09
        '
        Me.txtKojoMisaiGaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiGaku09.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtKojoMisaiGaku09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoMisaiGaku09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku09.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoMisaiGaku09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtKojoMisaiGaku09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku09.Location = New System.Drawing.Point(440, 390)
        Me.txtKojoMisaiGaku09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiGaku09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiGaku09.Name = "txtKojoMisaiGaku09"
        Me.txtKojoMisaiGaku09.ReadOnly = True
        Me.txtKojoMisaiGaku09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMisaiGaku09.Size = New System.Drawing.Size(114, 20)
        Me.txtKojoMisaiGaku09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku09.TabIndex = 0
        Me.txtKojoMisaiGaku09.TabStop = False
        Me.txtKojoMisaiGaku09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMisaiGaku09.Value = Nothing
        '
        'txtKojoMisaiGaku08
        '
        Me.txtKojoMisaiGaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiGaku08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinimum
        Me.txtKojoMisaiGaku08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoMisaiGaku08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiGaku08.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoMisaiGaku08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtKojoMisaiGaku08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiGaku08.Location = New System.Drawing.Point(440, 343)
        Me.txtKojoMisaiGaku08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiGaku08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiGaku08.Name = "txtKojoMisaiGaku08"
        Me.txtKojoMisaiGaku08.ReadOnly = True
        Me.txtKojoMisaiGaku08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMisaiGaku08.Size = New System.Drawing.Size(114, 20)
        Me.txtKojoMisaiGaku08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiGaku08.TabIndex = 0
        Me.txtKojoMisaiGaku08.TabStop = False

    End Sub

End Class
