Option Strict Off
Option Explicit On

Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.FormBase2025

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtChihoHojinZeiKojo5_2
        '
        Me.txtChihoHojinZeiKojo5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo5_2.Location = New System.Drawing.Point(595, 155)
        Me.txtChihoHojinZeiKojo5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZeiKojo5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZeiKojo5_2.Name = "txtChihoHojinZeiKojo5_2"
        Me.txtChihoHojinZeiKojo5_2.ReadOnly = True
        Me.txtChihoHojinZeiKojo5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoHojinZeiKojo5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZeiKojo5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo5_2.TabIndex = 9
        Me.txtChihoHojinZeiKojo5_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZeiKojo5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZeiKojo5_2.Value = Nothing
        '
        'txtChihoHojinZeiKojo2
        '
        Me.txtChihoHojinZeiKojo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZeiKojo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZeiKojo2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoHojinZeiKojo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZeiKojo2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo2.Location = New System.Drawing.Point(247, 153)
        Me.txtChihoHojinZeiKojo2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZeiKojo2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZeiKojo2.Name = "txtChihoHojinZeiKojo2"
        Me.txtChihoHojinZeiKojo2.ReadOnly = True
        Me.txtChihoHojinZeiKojo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoHojinZeiKojo2.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZeiKojo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo2.TabIndex = 6
        Me.txtChihoHojinZeiKojo2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZeiKojo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZeiKojo2.Value = Nothing
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slash
        Me.JalnorexLine74.Location = New System.Drawing.Point(709, 131)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(115, 46)
        Me.JalnorexLine74.TabIndex = 2169
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slash
        Me.JalnorexLine80.Location = New System.Drawing.Point(477, 131)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(115, 46)
        Me.JalnorexLine80.TabIndex = 2168
        Me.JalnorexLine80.TabStop = False
        '
        'txtChihoHojinZeiKojo1
        '
        Me.txtChihoHojinZeiKojo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinZeiKojo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZeiKojo1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoHojinZeiKojo1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoHojinZeiKojo1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinZeiKojo1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoHojinZeiKojo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoHojinZeiKojo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZeiKojo1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoHojinZeiKojo1.Location = New System.Drawing.Point(131, 153)
        Me.txtChihoHojinZeiKojo1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZeiKojo1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZeiKojo1.Name = "txtChihoHojinZeiKojo1"
        Me.txtChihoHojinZeiKojo1.ReadOnly = True
        Me.txtChihoHojinZeiKojo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoHojinZeiKojo1.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZeiKojo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo1.TabIndex = 2165
        Me.txtChihoHojinZeiKojo1.TabStop = False
        Me.txtChihoHojinZeiKojo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZeiKojo1.Value = Nothing
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(17, 1)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 177)
        Me.JalnorexLine79.TabIndex = 2164
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(18, 177)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(807, 1)
        Me.JalnorexLine78.TabIndex = 2163
        Me.JalnorexLine78.TabStop = False
        '
        'txtHojinzeiKei6
        '
        Me.txtHojinzeiKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei6.Location = New System.Drawing.Point(711, 204)
        Me.txtHojinzeiKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei6.Name = "txtHojinzeiKei6"
        Me.txtHojinzeiKei6.ReadOnly = True
        Me.txtHojinzeiKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei6.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei6.TabIndex = 2151
        Me.txtHojinzeiKei6.TabStop = False
        Me.txtHojinzeiKei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei6.Value = Nothing
        '
        'txtHojinzeiKei4
        '
        Me.txtHojinzeiKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei4.Location = New System.Drawing.Point(479, 204)
        Me.txtHojinzeiKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei4.Name = "txtHojinzeiKei4"
        Me.txtHojinzeiKei4.ReadOnly = True
        Me.txtHojinzeiKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei4.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei4.TabIndex = 2152
        Me.txtHojinzeiKei4.TabStop = False
        Me.txtHojinzeiKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei4.Value = Nothing
        '
        'txtHojinzeiKei3
        '
        Me.txtHojinzeiKei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei3.Location = New System.Drawing.Point(363, 204)
        Me.txtHojinzeiKei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei3.Name = "txtHojinzeiKei3"
        Me.txtHojinzeiKei3.ReadOnly = True
        Me.txtHojinzeiKei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei3.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei3.TabIndex = 2153
        Me.txtHojinzeiKei3.TabStop = False
        Me.txtHojinzeiKei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei3.Value = Nothing
        '
        'txtHojinzeiKei2
        '
        Me.txtHojinzeiKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei2.Location = New System.Drawing.Point(247, 204)
        Me.txtHojinzeiKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei2.Name = "txtHojinzeiKei2"
        Me.txtHojinzeiKei2.ReadOnly = True
        Me.txtHojinzeiKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei2.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei2.TabIndex = 2155
        Me.txtHojinzeiKei2.TabStop = False
        Me.txtHojinzeiKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei2.Value = Nothing
        '
        'txtHojinzeiKei1
        '
        Me.txtHojinzeiKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei1.Location = New System.Drawing.Point(131, 204)
        Me.txtHojinzeiKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei1.Name = "txtHojinzeiKei1"
        Me.txtHojinzeiKei1.ReadOnly = True
        Me.txtHojinzeiKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei1.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei1.TabIndex = 2156
        Me.txtHojinzeiKei1.TabStop = False
        Me.txtHojinzeiKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei1.Value = Nothing
        '
        'txtHojinzeiKei5_2
        '
        Me.txtHojinzeiKei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei5_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei5_2.Location = New System.Drawing.Point(595, 204)
        Me.txtHojinzeiKei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei5_2.Name = "txtHojinzeiKei5_2"
        Me.txtHojinzeiKei5_2.ReadOnly = True
        Me.txtHojinzeiKei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei5_2.TabIndex = 2157
        Me.txtHojinzeiKei5_2.TabStop = False
        Me.txtHojinzeiKei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei5_2.Value = Nothing
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine76.Location = New System.Drawing.Point(592, 202)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine76.TabIndex = 2159
        Me.JalnorexLine76.TabStop = False
        '
        'txtHojinzeiKei5_1
        '
        Me.txtHojinzeiKei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHojinzeiKei5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei5_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei5_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei5_1.Location = New System.Drawing.Point(595, 180)
        Me.txtHojinzeiKei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei5_1.Name = "txtHojinzeiKei5_1"
        Me.txtHojinzeiKei5_1.ReadOnly = True
        Me.txtHojinzeiKei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinzeiKei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei5_1.TabIndex = 2158
        Me.txtHojinzeiKei5_1.TabStop = False
        Me.txtHojinzeiKei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei5_1.Value = Nothing
        '
        'lblHojinzeiKei
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHojinzeiKei.Appearance = Appearance4
        Me.lblHojinzeiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiKei.JustifyFull = True
        Me.lblHojinzeiKei.JustifyPaddingLeft = 5
        Me.lblHojinzeiKei.JustifyPaddingRight = 5
        Me.lblHojinzeiKei.Location = New System.Drawing.Point(3, 179)
        Me.lblHojinzeiKei.Name = "lblHojinzeiKei"
        Me.lblHojinzeiKei.Size = New System.Drawing.Size(125, 47)
        Me.lblHojinzeiKei.TabIndex = 2150
        Me.lblHojinzeiKei.Text = "法人税等計"
        '
        'txtTihoShohizei6
        '
        Me.txtTihoShohizei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTihoShohizei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTihoShohizei6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTihoShohizei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTihoShohizei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTihoShohizei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTihoShohizei6.Location = New System.Drawing.Point(711, 654)
        Me.txtTihoShohizei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTihoShohizei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTihoShohizei6.Name = "txtTihoShohizei6"
        Me.txtTihoShohizei6.ReadOnly = True
        Me.txtTihoShohizei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTihoShohizei6.Size = New System.Drawing.Size(111, 21)
        Me.txtTihoShohizei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei6.TabIndex = 17
        Me.txtTihoShohizei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTihoShohizei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTihoShohizei6.Value = Nothing
        '
        'txtShohizei6
        '
        Me.txtShohizei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShohizei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizei6.Location = New System.Drawing.Point(711, 624)
        Me.txtShohizei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizei6.Name = "txtShohizei6"
        Me.txtShohizei6.ReadOnly = True
        Me.txtShohizei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShohizei6.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei6.TabIndex = 13
        Me.txtShohizei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShohizei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei6.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(3, 226)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine65.TabIndex = 2131
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(3, 267)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine47.TabIndex = 2130
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(17, 679)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(807, 1)
        Me.JalnorexLine46.TabIndex = 2112
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(128, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 762)
        Me.JalnorexLine9.TabIndex = 476
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 761)
        Me.JalnorexLine2.TabIndex = 463
        Me.JalnorexLine2.TabStop = False
        '
        'txtChihohojintokubetsuzei6
        '
        Me.txtChihohojintokubetsuzei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihohojintokubetsuzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohojintokubetsuzei6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
    End Sub

End Class
