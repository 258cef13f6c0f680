Partial Class frmHtsC06x05x03x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注釈: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtHakensakiRodoNin5
        '
        Me.txtHakensakiRodoNin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin5.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin5.Location = New System.Drawing.Point(582, 914)
        Me.txtHakensakiRodoNin5.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin5.Name = "txtHakensakiRodoNin5"
        Me.txtHakensakiRodoNin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin5.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin5.TabIndex = 93
        Me.txtHakensakiRodoNin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoNin5.Value = Nothing
        '
        'txtHakensakiRodoTime5
        '
        Me.txtHakensakiRodoTime5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime5.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoTime5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime5.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime5.Location = New System.Drawing.Point(582, 938)
        Me.txtHakensakiRodoTime5.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime5.Name = "txtHakensakiRodoTime5"
        Me.txtHakensakiRodoTime5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime5.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime5.TabIndex = 94
        Me.txtHakensakiRodoTime5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoTime5.Value = Nothing
        '
        'txtHakensakiRodoNin4
        '
        Me.txtHakensakiRodoNin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin4.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoNin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin4.Location = New System.Drawing.Point(582, 864)
        Me.txtHakensakiRodoNin4.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin4.Name = "txtHakensakiRodoNin4"
        Me.txtHakensakiRodoNin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin4.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin4.TabIndex = 86
        Me.txtHakensakiRodoNin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoNin4.Value = Nothing
        '
        'txtHakensakiRodoTime4
        '
        Me.txtHakensakiRodoTime4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime4.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoTime4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime4.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime4.Location = New System.Drawing.Point(582, 888)
        Me.txtHakensakiRodoTime4.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime4.Name = "txtHakensakiRodoTime4"
        Me.txtHakensakiRodoTime4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime4.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime4.TabIndex = 87
        Me.txtHakensakiRodoTime4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoTime4.Value = Nothing
        '
        'txtHakensakiRodoNin3
        '
        Me.txtHakensakiRodoNin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin3.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoNin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin3.Location = New System.Drawing.Point(582, 814)
        Me.txtHakensakiRodoNin3.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin3.Name = "txtHakensakiRodoNin3"
        Me.txtHakensakiRodoNin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin3.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin3.TabIndex = 79
        Me.txtHakensakiRodoNin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoNin3.Value = Nothing
        '
        'txtHakensakiRodoTime3
        '
        Me.txtHakensakiRodoTime3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime3.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoTime3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime3.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime3.Location = New System.Drawing.Point(582, 838)
        Me.txtHakensakiRodoTime3.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime3.Name = "txtHakensakiRodoTime3"
        Me.txtHakensakiRodoTime3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime3.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime3.TabIndex = 80
        Me.txtHakensakiRodoTime3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoTime3.Value = Nothing
        '
        'txtHakensakiRodoNin2
        '
        Me.txtHakensakiRodoNin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin2.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoNin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin2.Location = New System.Drawing.Point(582, 764)
        Me.txtHakensakiRodoNin2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin2.Name = "txtHakensakiRodoNin2"
        Me.txtHakensakiRodoNin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin2.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin2.TabIndex = 72
        Me.txtHakensakiRodoNin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoNin2.Value = Nothing
        '
        'txtHakensakiRodoTime2
        '
        Me.txtHakensakiRodoTime2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime2.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiRodoTime2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime2.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime2.Location = New System.Drawing.Point(582, 788)
        Me.txtHakensakiRodoTime2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime2.Name = "txtHakensakiRodoTime2"
        Me.txtHakensakiRodoTime2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime2.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime2.TabIndex = 73
        Me.txtHakensakiRodoTime2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiRodoTime2.Value = Nothing
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(580, 1186)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine54.TabIndex = 1191
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(580, 1136)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine53.TabIndex = 1190
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(580, 1086)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine52.TabIndex = 1189
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(580, 1036)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine51.TabIndex = 1188
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(580, 986)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine48.TabIndex = 1187
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(580, 936)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine49.TabIndex = 1186
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(580, 886)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine47.TabIndex = 1185
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(580, 836)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine46.TabIndex = 1184
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(580, 786)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine45.TabIndex = 1183
        Me.JalnorexLine45.TabStop = False
        '
        'txtHakensakiShiharaiGaku10
        '
        Me.txtHakensakiShiharaiGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiShiharaiGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku10.Location = New System.Drawing.Point(448, 1188)
        Me.txtHakensakiShiharaiGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku10.Name = "txtHakensakiShiharaiGaku10"
        Me.txtHakensakiShiharaiGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiShiharaiGaku10.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku10.TabIndex = 127
        Me.txtHakensakiShiharaiGaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiShiharaiGaku10.Value = Nothing
        '
        'txtHakensakiShiharaiGaku9
        '
        Me.txtHakensakiShiharaiGaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku9.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiShiharaiGaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku9.Location = New System.Drawing.Point(448, 1138)
        Me.txtHakensakiShiharaiGaku9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku9.Name = "txtHakensakiShiharaiGaku9"
        Me.txtHakensakiShiharaiGaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiShiharaiGaku9.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku9.TabIndex = 120
        Me.txtHakensakiShiharaiGaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiShiharaiGaku9.Value = Nothing
        '
        'txtHakenmotoAddress1
        '
        Me.txtHakenmotoAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress1.HighlightText = True
        Me.txtHakenmotoAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoAddress1.IsScaleChanging = False
        Me.txtHakenmotoAddress1.Location = New System.Drawing.Point(146, 91)
        Me.txtHakenmotoAddress1.MaxLength = 20
        Me.txtHakenmotoAddress1.MaxRow = 2
        Me.txtHakenmotoAddress1.Name = "txtHakenmotoAddress1"
        Me.txtHakenmotoAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress1.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress1.TabIndex = 2
        Me.txtHakenmotoAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiShiharaiGaku8
        '
        Me.txtHakensakiShiharaiGaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku8.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiShiharaiGaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku8.Location = New System.Drawing.Point(448, 1088)
        Me.txtHakensakiShiharaiGaku8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku8.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku8.Name = "txtHakensakiShiharaiGaku8"
        Me.txtHakensakiShiharaiGaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiShiharaiGaku8.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku8.TabIndex = 113
        Me.txtHakensakiShiharaiGaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiShiharaiGaku8.Value = Nothing
        '
        'txtHakensakiShiharaiGaku7
        '
        Me.txtHakensakiShiharaiGaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku7.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiShiharaiGaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku7.Location = New System.Drawing.Point(448, 1038)
        Me.txtHakensakiShiharaiGaku7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku7.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku7.Name = "txtHakensakiShiharaiGaku7"
        Me.txtHakensakiShiharaiGaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiShiharaiGaku7.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku7.TabIndex = 106
        Me.txtHakensakiShiharaiGaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHakensakiShiharaiGaku7.Value = Nothing
        '
        'txtHakensakiShiharaiGaku6
        '
        Me.txtHakensakiShiharaiGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.LimitValue
        Me.txtHakensakiShiharaiGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku6.Location = New System.Drawing.Point(448, 988)
        Me.txtHakensakiShiharaiGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku6.Name = "txtHakensakiShiharaiGaku6"
        Me.txtHakensakiShiharaiGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiShiharaiGaku6.Size = New System.Drawing.Size(128, 21)

    End Sub

End Class
