Partial Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHakenmotoRodoNin10
        '
        Me.txtHakenmotoRodoNin10.Location = New System.Drawing.Point(468, 539)
        Me.txtHakenmotoRodoNin10.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin10.Name = "txtHakenmotoRodoNin10"
        Me.txtHakenmotoRodoNin10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoRodoNin10.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin10.TabIndex = 58
        Me.txtHakenmotoRodoNin10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin10.Value = Nothing
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine29.Location = New System.Drawing.Point(465, 561)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine29.TabIndex = 1095
        Me.JalnorexLine29.TabStop = False
        '
        'txtHakenmotoBiko2_10
        '
        Me.txtHakenmotoBiko2_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_10.HighlightText = True
        Me.txtHakenmotoBiko2_10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoBiko2_10.IsScaleChanging = False
        Me.txtHakenmotoBiko2_10.Location = New System.Drawing.Point(619, 540)
        Me.txtHakenmotoBiko2_10.MaxLength = 14
        Me.txtHakenmotoBiko2_10.MaxRow = 2
        Me.txtHakenmotoBiko2_10.Name = "txtHakenmotoBiko2_10"
        Me.txtHakenmotoBiko2_10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_10.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_10.TabIndex = 60
        Me.txtHakenmotoBiko2_10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine16.Location = New System.Drawing.Point(4, 486)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine16.TabIndex = 1093
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine28.Location = New System.Drawing.Point(4, 586)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine28.TabIndex = 1092
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine25.Location = New System.Drawing.Point(4, 536)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine25.TabIndex = 1091
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine23.Location = New System.Drawing.Point(4, 436)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine23.TabIndex = 1089
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine22.Location = New System.Drawing.Point(4, 386)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine22.TabIndex = 1088
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine21.Location = New System.Drawing.Point(4, 336)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine21.TabIndex = 1087
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine18.Location = New System.Drawing.Point(4, 286)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine18.TabIndex = 1086
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine15.Location = New System.Drawing.Point(4, 236)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine15.TabIndex = 1084
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine13.Location = New System.Drawing.Point(4, 186)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine13.TabIndex = 1083
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine37.Location = New System.Drawing.Point(312, 661)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 600)
        Me.JalnorexLine37.TabIndex = 1082
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine36.Location = New System.Drawing.Point(144, 687)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 524)
        Me.JalnorexLine36.TabIndex = 1079
        Me.JalnorexLine36.TabStop = False
        '
        'txtHakenmotoRodoNin1
        '
        Me.txtHakenmotoRodoNin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin1.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoRodoNin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin1.Location = New System.Drawing.Point(468, 89)
        Me.txtHakenmotoRodoNin1.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin1.Name = "txtHakenmotoRodoNin1"
        Me.txtHakenmotoRodoNin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoRodoNin1.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin1.TabIndex = 4
        Me.txtHakenmotoRodoNin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin1.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalRightInvert
        Me.JalnorexLine31.Location = New System.Drawing.Point(461, 587)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(350, 49)
        Me.JalnorexLine31.TabIndex = 977
        Me.JalnorexLine31.TabStop = False
        '
        'txtHakenmotoShiharaiGaku9
        '
        Me.txtHakenmotoShiharaiGaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku9.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoShiharaiGaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku9.Location = New System.Drawing.Point(336, 513)
        Me.txtHakenmotoShiharaiGaku9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku9.Name = "txtHakenmotoShiharaiGaku9"
        Me.txtHakenmotoShiharaiGaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoShiharaiGaku9.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku9.TabIndex = 51
        Me.txtHakenmotoShiharaiGaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku9.Value = Nothing
        '
        'lblHakenmotoKei
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHakenmotoKei.Appearance = Appearance1
        Me.lblHakenmotoKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoKei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoKei.Location = New System.Drawing.Point(7, 588)
        Me.lblHakenmotoKei.Name = "lblHakenmotoKei"
        Me.lblHakenmotoKei.Size = New System.Drawing.Size(305, 49)
        Me.lblHakenmotoKei.TabIndex = 1063
        Me.lblHakenmotoKei.Text = "計"
        '
        'txtHakenmotoBiko2_9
        '
        Me.txtHakenmotoBiko2_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_9.HighlightText = True
        Me.txtHakenmotoBiko2_9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoBiko2_9.IsScaleChanging = False
        Me.txtHakenmotoBiko2_9.Location = New System.Drawing.Point(619, 490)
        Me.txtHakenmotoBiko2_9.MaxLength = 14
        Me.txtHakenmotoBiko2_9.MaxRow = 2
        Me.txtHakenmotoBiko2_9.Name = "txtHakenmotoBiko2_9"
        Me.txtHakenmotoBiko2_9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_9.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_9.TabIndex = 54
        Me.txtHakenmotoBiko2_9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine27.Location = New System.Drawing.Point(466, 511)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine27.TabIndex = 1058
        Me.JalnorexLine27.TabStop = False
        '
        'txtHakenmotoRodoTime9
        '
        Me.txtHakenmotoRodoTime9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime9.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoRodoTime9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime9.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime9.Location = New System.Drawing.Point(468, 513)
        Me.txtHakenmotoRodoTime9.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime9.Name = "txtHakenmotoRodoTime9"
        Me.txtHakenmotoRodoTime9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoRodoTime9.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime9.TabIndex = 53
        Me.txtHakenmotoRodoTime9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime9.Value = Nothing
        '
        'txtHakenmotoAddress9
        '
        Me.txtHakenmotoAddress9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress9.HighlightText = True
        Me.txtHakenmotoAddress9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoAddress9.IsScaleChanging = False
        Me.txtHakenmotoAddress9.Location = New System.Drawing.Point(146, 490)
        Me.txtHakenmotoAddress9.MaxLength = 20
        Me.txtHakenmotoAddress9.MaxRow = 2
        Me.txtHakenmotoAddress9.Name = "txtHakenmotoAddress9"
        Me.txtHakenmotoAddress9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress9.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress9.TabIndex = 50
        Me.txtHakenmotoAddress9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName9
        '
        Me.txtHakenmotoName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName9.HighlightText = True
        Me.txtHakenmotoName9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoName9.IsScaleChanging = False
        Me.txtHakenmotoName9.Location = New System.Drawing.Point(7, 490)
        Me.txtHakenmotoName9.MaxLength = 16
        Me.txtHakenmotoName9.MaxRow = 2
        Me.txtHakenmotoName9.Name = "txtHakenmotoName9"
        Me.txtHakenmotoName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName9.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName9.TabIndex = 49
        Me.txtHakenmotoName9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin9
        '
        Me.txtHakenmotoRodoNin9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin9.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoRodoNin9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin9.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin9.Location = New System.Drawing.Point(468, 489)
        Me.txtHakenmotoRodoNin9.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin9.Name = "txtHakenmotoRodoNin9"
        Me.txtHakenmotoRodoNin9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoRodoNin9.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin9.TabIndex = 52
        Me.txtHakenmotoRodoNin9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin9.Value = Nothing
        '
        'txtHakenmotoBiko2_8
        '
        Me.txtHakenmotoBiko2_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_8.HighlightText = True
        Me.txtHakenmotoBiko2_8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_8.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoBiko2_8.IsScaleChanging = False
        Me.txtHakenmotoBiko2_8.Location = New System.Drawing.Point(619, 440)
        Me.txtHakenmotoBiko2_8.MaxLength = 14
        Me.txtHakenmotoBiko2_8.MaxRow = 2
        Me.txtHakenmotoBiko2_8.Name = "txtHakenmotoBiko2_8"
        Me.txtHakenmotoBiko2_8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_8.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_8.TabIndex = 48
        Me.txtHakenmotoBiko2_8.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine58.Location = New System.Drawing.Point(466, 461)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine58.TabIndex = 1050
        Me.JalnorexLine58.TabStop = False
        '
        'txtHakenmotoRodoTime8
        '
        Me.txtHakenmotoRodoTime8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime8.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoRodoTime8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime8.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime8.Location = New System.Drawing.Point(468, 463)
        Me.txtHakenmotoRodoTime8.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime8.Name = "txtHakenmotoRodoTime8"
        Me.txtHakenmotoRodoTime8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoRodoTime8.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime8.TabIndex = 47
        Me.txtHakenmotoRodoTime8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime8.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku8
        '
        Me.txtHakenmotoShiharaiGaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku8.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoShiharaiGaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku8.Location = New System.Drawing.Point(336, 463)
        Me.txtHakenmotoShiharaiGaku8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku8.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku8.Name = "txtHakenmotoShiharaiGaku8"
        Me.txtHakenmotoShiharaiGaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoShiharaiGaku8.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku8.TabIndex = 45
        Me.txtHakenmotoShiharaiGaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku8.Value = Nothing
        '
        'txtHakenmotoAddress8
        '
        Me.txtHakenmotoAddress8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress8.HighlightText = True
        Me.txtHakenmotoAddress8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress8.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoAddress8.IsScaleChanging = False
        Me.txtHakenmotoAddress8.Location = New System.Drawing.Point(146, 441)
        Me.txtHakenmotoAddress8.MaxLength = 20
        Me.txtHakenmotoAddress8.MaxRow = 2
        Me.txtHakenmotoAddress8.Name = "txtHakenmotoAddress8"
        Me.txtHakenmotoAddress8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress8.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress8.TabIndex = 44
        Me.txtHakenmotoAddress8.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName8
        '
        Me.txtHakenmotoName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName8.HighlightText = True
        Me.txtHakenmotoName8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName8.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoName8.IsScaleChanging = False
        Me.txtHakenmotoName8.Location = New System.Drawing.Point(7, 441)
        Me.txtHakenmotoName8.MaxLength = 16
        Me.txtHakenmotoName8.MaxRow = 2
        Me.txtHakenmotoName8.Name = "txtHakenmotoName8"
        Me.txtHakenmotoName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName8.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName8.TabIndex = 43
        Me.txtHakenmotoName8.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin8
        '
        Me.txtHakenmotoRodoNin8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin8.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoRodoNin8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin8.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin8.Location = New System.Drawing.Point(468, 439)
        Me.txtHakenmotoRodoNin8.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin8.Name = "txtHakenmotoRodoNin8"
        Me.txtHakenmotoRodoNin8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoRodoNin8.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin8.TabIndex = 46
        Me.txtHakenmotoRodoNin8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin8.Value = Nothing
        '
        'txtHakenmotoBiko2_7
        '
        Me.txtHakenmotoBiko2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_7.HighlightText = True
        Me.txtHakenmotoBiko2_7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_7.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHakenmotoBiko2_7.IsScaleChanging = False
        Me.txtHakenmotoBiko2_7.Location = New System.Drawing.Point(619, 390)
        Me.txtHakenmotoBiko2_7.MaxLength = 14
        Me.txtHakenmotoBiko2_7.MaxRow = 2
        Me.txtHakenmotoBiko2_7.Name = "txtHakenmotoBiko2_7"
        Me.txtHakenmotoBiko2_7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_7.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_7.TabIndex = 42
        Me.txtHakenmotoBiko2_7.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine26.Location = New System.Drawing.Point(466, 411)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine26.TabIndex = 1041
        Me.JalnorexLine26.TabStop = False
        '
        'txtHakenmotoRodoTime7
        '
        Me.txtHakenmotoRodoTime7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime7.ClearAction = GrapeCity.Win.Input.ClearAction.WholeExceptDefault
        Me.txtHakenmotoRodoTime7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
