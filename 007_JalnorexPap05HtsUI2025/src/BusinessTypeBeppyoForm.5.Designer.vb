Partial Class frmHtsC06x05x03x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''コンポーネント設計分割・デバッグステップインオフ
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHakensakiShiharaiEn
        '
        Me.lblHakensakiShiharaiEn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiShiharaiEn.Location = New System.Drawing.Point(447, 712)
        Me.lblHakensakiShiharaiEn.Name = "lblHakensakiShiharaiEn"
        Me.lblHakensakiShiharaiEn.Size = New System.Drawing.Size(130, 26)
        Me.lblHakensakiShiharaiEn.TabIndex = 1224
        Me.lblHakensakiShiharaiEn.Text = "円"
        '
        'lblHakensakiRoudousyaEn
        '
        appearance55.TextHAlignAsString = "Right"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblHakensakiRoudousyaEn.Appearance = appearance55
        Me.lblHakensakiRoudousyaEn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiRoudousyaEn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiRoudousyaEn.Location = New System.Drawing.Point(313, 712)
        Me.lblHakensakiRoudousyaEn.Name = "lblHakensakiRoudousyaEn"
        Me.lblHakensakiRoudousyaEn.Size = New System.Drawing.Size(129, 26)
        Me.lblHakensakiRoudousyaEn.TabIndex = 1223
        Me.lblHakensakiRoudousyaEn.Text = "円"
        '
        'lblHakensakiKei
        '
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblHakensakiKei.Appearance = appearance56
        Me.lblHakensakiKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiKei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiKei.Location = New System.Drawing.Point(6, 1212)
        Me.lblHakensakiKei.Name = "lblHakensakiKei"
        Me.lblHakensakiKei.Size = New System.Drawing.Size(305, 49)
        Me.lblHakensakiKei.TabIndex = 1220
        Me.lblHakensakiKei.Text = "計"
        '
        'txtBiko10
        '
        Me.txtBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko10.HighlightText = True
        Me.txtBiko10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko10.IsScaleChanging = False
        Me.txtBiko10.Location = New System.Drawing.Point(725, 1165)
        Me.txtBiko10.MaxLength = 10
        Me.txtBiko10.MaxRow = 2
        Me.txtBiko10.Name = "txtBiko10"
        Me.txtBiko10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko10.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko10.TabIndex = 130
        Me.txtBiko10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko9
        '
        Me.txtBiko9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko9.HighlightText = True
        Me.txtBiko9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko9.IsScaleChanging = False
        Me.txtBiko9.Location = New System.Drawing.Point(725, 1115)
        Me.txtBiko9.MaxLength = 10
        Me.txtBiko9.MaxRow = 2
        Me.txtBiko9.Name = "txtBiko9"
        Me.txtBiko9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko9.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko9.TabIndex = 123
        Me.txtBiko9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko8
        '
        Me.txtBiko8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko8.HighlightText = True
        Me.txtBiko8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko8.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko8.IsScaleChanging = False
        Me.txtBiko8.Location = New System.Drawing.Point(725, 1065)
        Me.txtBiko8.MaxLength = 10
        Me.txtBiko8.MaxRow = 2
        Me.txtBiko8.Name = "txtBiko8"
        Me.txtBiko8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko8.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko8.TabIndex = 116
        Me.txtBiko8.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko7
        '
        Me.txtBiko7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko7.HighlightText = True
        Me.txtBiko7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko7.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko7.IsScaleChanging = False
        Me.txtBiko7.Location = New System.Drawing.Point(725, 1016)
        Me.txtBiko7.MaxLength = 10
        Me.txtBiko7.MaxRow = 2
        Me.txtBiko7.Name = "txtBiko7"
        Me.txtBiko7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko7.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko7.TabIndex = 109
        Me.txtBiko7.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko6
        '
        Me.txtBiko6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko6.HighlightText = True
        Me.txtBiko6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko6.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko6.IsScaleChanging = False
        Me.txtBiko6.Location = New System.Drawing.Point(725, 965)
        Me.txtBiko6.MaxLength = 10
        Me.txtBiko6.MaxRow = 2
        Me.txtBiko6.Name = "txtBiko6"
        Me.txtBiko6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko6.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko6.TabIndex = 102
        Me.txtBiko6.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko5
        '
        Me.txtBiko5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko5.HighlightText = True
        Me.txtBiko5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko5.IsScaleChanging = False
        Me.txtBiko5.Location = New System.Drawing.Point(725, 915)
        Me.txtBiko5.MaxLength = 10
        Me.txtBiko5.MaxRow = 2
        Me.txtBiko5.Name = "txtBiko5"
        Me.txtBiko5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko5.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko5.TabIndex = 95
        Me.txtBiko5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko4
        '
        Me.txtBiko4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko4.HighlightText = True
        Me.txtBiko4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko4.IsScaleChanging = False
        Me.txtBiko4.Location = New System.Drawing.Point(725, 865)
        Me.txtBiko4.MaxLength = 10
        Me.txtBiko4.MaxRow = 2
        Me.txtBiko4.Name = "txtBiko4"
        Me.txtBiko4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko4.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko4.TabIndex = 88
        Me.txtBiko4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko3
        '
        Me.txtBiko3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko3.HighlightText = True
        Me.txtBiko3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko3.IsScaleChanging = False
        Me.txtBiko3.Location = New System.Drawing.Point(725, 815)
        Me.txtBiko3.MaxLength = 10
        Me.txtBiko3.MaxRow = 2
        Me.txtBiko3.Name = "txtBiko3"
        Me.txtBiko3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko3.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko3.TabIndex = 81
        Me.txtBiko3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtBiko2
        '
        Me.txtBiko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko2.HighlightText = True
        Me.txtBiko2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtBiko2.IsScaleChanging = False
        Me.txtBiko2.Location = New System.Drawing.Point(725, 765)
        Me.txtBiko2.MaxLength = 10
        Me.txtBiko2.MaxRow = 2
        Me.txtBiko2.Name = "txtBiko2"
        Me.txtBiko2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko2.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko2.TabIndex = 74
        Me.txtBiko2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Warning, 5000, False)
        '
        'txtHakensakiRodoNin10
        '
        Me.txtHakensakiRodoNin10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin10.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoNin10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin10.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin10.Location = New System.Drawing.Point(582, 1164)
        Me.txtHakensakiRodoNin10.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin10.Name = "txtHakensakiRodoNin10"
        Me.txtHakensakiRodoNin10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin10.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin10.TabIndex = 128
        Me.txtHakensakiRodoNin10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoNin10.Value = Nothing
        '
        'txtHakensakiRodoTime10
        '
        Me.txtHakensakiRodoTime10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime10.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoTime10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime10.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime10.Location = New System.Drawing.Point(582, 1188)
        Me.txtHakensakiRodoTime10.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime10.Name = "txtHakensakiRodoTime10"
        Me.txtHakensakiRodoTime10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime10.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime10.TabIndex = 129
        Me.txtHakensakiRodoTime10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoTime10.Value = Nothing
        '
        'txtHakensakiRodoNin9
        '
        Me.txtHakensakiRodoNin9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin9.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoNin9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin9.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin9.Location = New System.Drawing.Point(582, 1114)
        Me.txtHakensakiRodoNin9.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin9.Name = "txtHakensakiRodoNin9"
        Me.txtHakensakiRodoNin9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin9.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin9.TabIndex = 121
        Me.txtHakensakiRodoNin9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoNin9.Value = Nothing
        '
        'txtHakensakiRodoTime9
        '
        Me.txtHakensakiRodoTime9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime9.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoTime9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime9.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime9.Location = New System.Drawing.Point(582, 1138)
        Me.txtHakensakiRodoTime9.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime9.Name = "txtHakensakiRodoTime9"
        Me.txtHakensakiRodoTime9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime9.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime9.TabIndex = 122
        Me.txtHakensakiRodoTime9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoTime9.Value = Nothing
        '
        'txtHakensakiRodoNin8
        '
        Me.txtHakensakiRodoNin8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin8.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoNin8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin8.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin8.Location = New System.Drawing.Point(582, 1064)
        Me.txtHakensakiRodoNin8.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin8.Name = "txtHakensakiRodoNin8"
        Me.txtHakensakiRodoNin8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin8.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin8.TabIndex = 114
        Me.txtHakensakiRodoNin8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoNin8.Value = Nothing
        '
        'txtHakensakiRodoTime8
        '
        Me.txtHakensakiRodoTime8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime8.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoTime8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime8.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime8.Location = New System.Drawing.Point(582, 1088)
        Me.txtHakensakiRodoTime8.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime8.Name = "txtHakensakiRodoTime8"
        Me.txtHakensakiRodoTime8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime8.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime8.TabIndex = 115
        Me.txtHakensakiRodoTime8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoTime8.Value = Nothing
        '
        'txtHakensakiRodoNin7
        '
        Me.txtHakensakiRodoNin7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin7.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoNin7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin7.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin7.Location = New System.Drawing.Point(582, 1014)
        Me.txtHakensakiRodoNin7.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin7.Name = "txtHakensakiRodoNin7"
        Me.txtHakensakiRodoNin7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin7.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin7.TabIndex = 107
        Me.txtHakensakiRodoNin7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoNin7.Value = Nothing
        '
        'txtHakensakiRodoTime7
        '
        Me.txtHakensakiRodoTime7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime7.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoTime7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime7.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime7.Location = New System.Drawing.Point(582, 1038)
        Me.txtHakensakiRodoTime7.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime7.Name = "txtHakensakiRodoTime7"
        Me.txtHakensakiRodoTime7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime7.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime7.TabIndex = 108
        Me.txtHakensakiRodoTime7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoTime7.Value = Nothing
        '
        'txtHakensakiRodoNin6
        '
        Me.txtHakensakiRodoNin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin6.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoNin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin6.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin6.Location = New System.Drawing.Point(582, 964)
        Me.txtHakensakiRodoNin6.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin6.Name = "txtHakensakiRodoNin6"
        Me.txtHakensakiRodoNin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoNin6.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin6.TabIndex = 100
        Me.txtHakensakiRodoNin6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoNin6.Value = Nothing
        '
        'txtHakensakiRodoTime6
        '
        Me.txtHakensakiRodoTime6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime6.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
        Me.txtHakensakiRodoTime6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime6.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime6.Location = New System.Drawing.Point(582, 988)
        Me.txtHakensakiRodoTime6.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime6.Name = "txtHakensakiRodoTime6"
        Me.txtHakensakiRodoTime6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoTime6.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime6.TabIndex = 101
        Me.txtHakensakiRodoTime6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoTime6.Value = Nothing
        '
        'txtHakensakiRodoNin5
        '
        Me.txtHakensakiRodoNin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin5.ClearAction = GrapeCity.Win.Input.ClearAction.Delete
    End Sub

End Class
