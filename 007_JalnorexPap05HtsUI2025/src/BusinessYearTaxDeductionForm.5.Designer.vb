Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblDojo
        '
        Me.lblDojo.TabIndex = 1939
        Me.lblDojo.Text = "同上のうち"
        '
        'txtSubTotalYokukiKurikoshiGaku
        '
        Me.txtSubTotalYokukiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalYokukiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSubTotalYokukiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtSubTotalYokukiKurikoshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubTotalYokukiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalYokukiKurikoshiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSubTotalYokukiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalYokukiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtSubTotalYokukiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalYokukiKurikoshiGaku.Location = New System.Drawing.Point(690, 484)
        Me.txtSubTotalYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubTotalYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubTotalYokukiKurikoshiGaku.Name = "txtSubTotalYokukiKurikoshiGaku"
        Me.txtSubTotalYokukiKurikoshiGaku.ReadOnly = True
        Me.txtSubTotalYokukiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtSubTotalYokukiKurikoshiGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtSubTotalYokukiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalYokukiKurikoshiGaku.TabIndex = 0
        Me.txtSubTotalYokukiKurikoshiGaku.TabStop = False
        Me.txtSubTotalYokukiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubTotalYokukiKurikoshiGaku.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(1, 658)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(809, 1)
        Me.JalnorexLine30.TabIndex = 44
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(1, 517)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(809, 1)
        Me.JalnorexLine16.TabIndex = 38
        Me.JalnorexLine16.TabStop = False
        '
        'PeriodDeductionAmount01
        '
        Me.PeriodDeductionAmount01.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount01.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount01.Location = New System.Drawing.Point(314, 16)
        Me.PeriodDeductionAmount01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount01.Name = "PeriodDeductionAmount01"
        Me.PeriodDeductionAmount01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount01.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount01.TabIndex = 4
        Me.PeriodDeductionAmount01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount01.Value = Nothing
        '
        'PriorPeriodDeductionAmount10
        '
        Me.PriorPeriodDeductionAmount10.BackColor = System.Drawing.Color.White
        Me.PriorPeriodDeductionAmount10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PriorPeriodDeductionAmount10.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PriorPeriodDeductionAmount10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PriorPeriodDeductionAmount10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PriorPeriodDeductionAmount10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PriorPeriodDeductionAmount10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PriorPeriodDeductionAmount10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PriorPeriodDeductionAmount10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PriorPeriodDeductionAmount10.Location = New System.Drawing.Point(314, 437)
        Me.PriorPeriodDeductionAmount10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PriorPeriodDeductionAmount10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PriorPeriodDeductionAmount10.Name = "PriorPeriodDeductionAmount10"
        Me.PriorPeriodDeductionAmount10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PriorPeriodDeductionAmount10.Size = New System.Drawing.Size(114, 20)
        Me.PriorPeriodDeductionAmount10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PriorPeriodDeductionAmount10.TabIndex = 40
        Me.PriorPeriodDeductionAmount10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PriorPeriodDeductionAmount10.Value = Nothing
        '
        'PeriodDeductionAmount09
        '
        Me.PeriodDeductionAmount09.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount09.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount09.Location = New System.Drawing.Point(314, 390)
        Me.PeriodDeductionAmount09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount09.Name = "PeriodDeductionAmount09"
        Me.PeriodDeductionAmount09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount09.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount09.TabIndex = 36
        Me.PeriodDeductionAmount09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount09.Value = Nothing
        '
        'PeriodDeductionAmount08
        '
        Me.PeriodDeductionAmount08.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount08.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount08.Location = New System.Drawing.Point(314, 343)
        Me.PeriodDeductionAmount08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount08.Name = "PeriodDeductionAmount08"
        Me.PeriodDeductionAmount08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount08.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount08.TabIndex = 32
        Me.PeriodDeductionAmount08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount08.Value = Nothing
        '
        'PeriodDeductionAmount07
        '
        Me.PeriodDeductionAmount07.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount07.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount07.Location = New System.Drawing.Point(314, 296)
        Me.PeriodDeductionAmount07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount07.Name = "PeriodDeductionAmount07"
        Me.PeriodDeductionAmount07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount07.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount07.TabIndex = 28
        Me.PeriodDeductionAmount07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount07.Value = Nothing
        '
        'PeriodDeductionAmount06
        '
        Me.PeriodDeductionAmount06.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount06.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount06.Location = New System.Drawing.Point(314, 249)
        Me.PeriodDeductionAmount06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount06.Name = "PeriodDeductionAmount06"
        Me.PeriodDeductionAmount06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount06.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount06.TabIndex = 24
        Me.PeriodDeductionAmount06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount06.Value = Nothing
        '
        'PeriodDeductionAmount05
        '
        Me.PeriodDeductionAmount05.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount05.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount05.Location = New System.Drawing.Point(314, 202)
        Me.PeriodDeductionAmount05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount05.Name = "PeriodDeductionAmount05"
        Me.PeriodDeductionAmount05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount05.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount05.TabIndex = 20
        Me.PeriodDeductionAmount05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount05.Value = Nothing
        '
        'PeriodDeductionAmount04
        '
        Me.PeriodDeductionAmount04.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount04.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount04.Location = New System.Drawing.Point(314, 154)
        Me.PeriodDeductionAmount04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount04.Name = "PeriodDeductionAmount04"
        Me.PeriodDeductionAmount04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount04.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount04.TabIndex = 16
        Me.PeriodDeductionAmount04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount04.Value = Nothing
        '
        'PeriodDeductionAmount03
        '
        Me.PeriodDeductionAmount03.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount03.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount03.Location = New System.Drawing.Point(314, 108)
        Me.PeriodDeductionAmount03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount03.Name = "PeriodDeductionAmount03"
        Me.PeriodDeductionAmount03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount03.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount03.TabIndex = 12
        Me.PeriodDeductionAmount03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount03.Value = Nothing
        '
        'PeriodDeductionAmount02
        '
        Me.PeriodDeductionAmount02.BackColor = System.Drawing.Color.White
        Me.PeriodDeductionAmount02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PeriodDeductionAmount02.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.PeriodDeductionAmount02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PeriodDeductionAmount02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PeriodDeductionAmount02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.PeriodDeductionAmount02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.PeriodDeductionAmount02.Location = New System.Drawing.Point(314, 62)
        Me.PeriodDeductionAmount02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.PeriodDeductionAmount02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.PeriodDeductionAmount02.Name = "PeriodDeductionAmount02"
        Me.PeriodDeductionAmount02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.PeriodDeductionAmount02.Size = New System.Drawing.Size(114, 20)
        Me.PeriodDeductionAmount02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.PeriodDeductionAmount02.TabIndex = 8
        Me.PeriodDeductionAmount02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.PeriodDeductionAmount02.Value = Nothing
        '
        'txtTotalKiKojoGaku
        '
        Me.txtTotalKiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtTotalKiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalKiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKiKojoGaku.Location = New System.Drawing.Point(314, 674)
        Me.txtTotalKiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKiKojoGaku.Name = "txtTotalKiKojoGaku"
        Me.txtTotalKiKojoGaku.ReadOnly = True
        Me.txtTotalKiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtTotalKiKojoGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalKiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKiKojoGaku.TabIndex = 0
        Me.txtTotalKiKojoGaku.TabStop = False
        Me.txtTotalKiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKiKojoGaku.Value = Nothing
        '
        'YenLabel06
        '
        appearance.TextVAlignAsString = "Middle"
        Me.YenLabel06.Appearance = appearance
        Me.YenLabel06.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel06.Location = New System.Drawing.Point(414, 659)
        Me.YenLabel06.Name = "YenLabel06"
        Me.YenLabel06.Size = New System.Drawing.Size(14, 16)
        Me.YenLabel06.TabIndex = 0
        Me.YenLabel06.Text = "円"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(434, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 705)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'txtTokiYokukiKurikoshiGaku
        '
        Me.txtTokiYokukiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiYokukiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiYokukiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtTokiYokukiKurikoshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiYokukiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiYokukiKurikoshiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiYokukiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiYokukiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiYokukiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiYokukiKurikoshiGaku.Location = New System.Drawing.Point(690, 531)
        Me.txtTokiYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiYokukiKurikoshiGaku.Name = "txtTokiYokukiKurikoshiGaku"
        Me.txtTokiYokukiKurikoshiGaku.ReadOnly = True
        Me.txtTokiYokukiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.OnAddition, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtTokiYokukiKurikoshiGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiYokukiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYokukiKurikoshiGaku.TabIndex = 0
        Me.txtTokiYokukiKurikoshiGaku.TabStop = False
        Me.txtTokiYokukiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiYokukiKurikoshiGaku.Value = Nothing
        '
        'txtTotalYokukiKurikoshiGaku
        '
        Me.txtTotalYokukiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYokukiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtTotalYokukiKurikoshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYokukiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYokukiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalYokukiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGaku.Location = New System.Drawing.Point(690, 674)
        Me.txtTotalYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYokukiKurikoshiGaku.Name = "txtTotalYokukiKurikoshiGaku"

    End Sub


End Class
