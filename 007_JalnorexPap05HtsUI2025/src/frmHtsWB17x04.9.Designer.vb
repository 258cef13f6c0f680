Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsWB17x04
    Inherits frmHtsTreePageBase3

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtM2_No30_Under
        '
        Me.txtM2_No30_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No30_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No30_Under.Name = "txtM2_No30_Under"
        Me.txtM2_No30_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No30_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No30_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No30_Under.TabIndex = 112
        Me.txtM2_No30_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No30_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No30_Under.Value = Nothing
        '
        'txtM1_No30_Under
        '
        Me.txtM1_No30_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No30_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnDefaultValue
        Me.txtM1_No30_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No30_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No30_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No30_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No30_Under.Location = New System.Drawing.Point(343, 1003)
        Me.txtM1_No30_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No30_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No30_Under.Name = "txtM1_No30_Under"
        Me.txtM1_No30_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No30_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No30_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No30_Under.TabIndex = 55
        Me.txtM1_No30_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No30_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No30_Under.Value = Nothing
        '
        'txtM3_No30_Over
        '
        Me.txtM3_No30_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No30_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnDefaultValue
        Me.txtM3_No30_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No30_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No30_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No30_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No30_Over.Location = New System.Drawing.Point(641, 988)
        Me.txtM3_No30_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No30_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No30_Over.Name = "txtM3_No30_Over"
        Me.txtM3_No30_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No30_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No30_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No30_Over.TabIndex = 168
        Me.txtM3_No30_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No30_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No30_Over.Value = Nothing
        '
        'txtM2_No30_Over
        '
        Me.txtM2_No30_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No30_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnDefaultValue
        Me.txtM2_No30_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No30_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No30_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No30_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No30_Over.Location = New System.Drawing.Point(492, 988)
        Me.txtM2_No30_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No30_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No30_Over.Name = "txtM2_No30_Over"
        Me.txtM2_No30_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No30_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No30_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No30_Over.TabIndex = 111
        Me.txtM2_No30_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No30_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No30_Over.Value = Nothing
        '
        'txtM1_No30_Over
        '
        Me.txtM1_No30_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No30_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnDefaultValue
        Me.txtM1_No30_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No30_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No30_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No30_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No30_Over.Location = New System.Drawing.Point(343, 988)
        Me.txtM1_No30_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No30_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No30_Over.Name = "txtM1_No30_Over"
        Me.txtM1_No30_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No30_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No30_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No30_Over.TabIndex = 54
        Me.txtM1_No30_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No30_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No30_Over.Value = Nothing
        '
        'Block1Item32Yes
        '
        Appearance189.BackColor = System.Drawing.Color.White
        Me.Block1Item32Yes.Appearance = Appearance189
        Me.Block1Item32Yes.BackColor = System.Drawing.Color.White
        Me.Block1Item32Yes.BackColorInternal = System.Drawing.Color.White
        Me.Block1Item32Yes.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Block1Item32Yes.Location = New System.Drawing.Point(337, 1056)
        Me.Block1Item32Yes.Name = "chkM1_No32_Ari"
        Me.Block1Item32Yes.Size = New System.Drawing.Size(17, 17)
        Me.Block1Item32Yes.TabIndex = 57
        '
        'chkM1_No32_Nashi
        '
        Appearance190.BackColor = System.Drawing.Color.White
        Me.chkM1_No32_Nashi.Appearance = Appearance190
        Me.chkM1_No32_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM1_No32_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM1_No32_Nashi.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkM1_No32_Nashi.Location = New System.Drawing.Point(378, 1056)
        Me.chkM1_No32_Nashi.Name = "chkM1_No32_Nashi"
        Me.chkM1_No32_Nashi.Size = New System.Drawing.Size(17, 17)
        Me.chkM1_No32_Nashi.TabIndex = 58
        '
        'chkM2_No32_Nashi
        '
        Appearance191.BackColor = System.Drawing.Color.White
        Me.chkM2_No32_Nashi.Appearance = Appearance191
        Me.chkM2_No32_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM2_No32_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM2_No32_Nashi.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkM2_No32_Nashi.Location = New System.Drawing.Point(526, 1056)
        Me.chkM2_No32_Nashi.Name = "chkM2_No32_Nashi"
        Me.chkM2_No32_Nashi.Size = New System.Drawing.Size(17, 17)
        Me.chkM2_No32_Nashi.TabIndex = 115
        '
        'Block2Item32Yes
        '
        Appearance192.BackColor = System.Drawing.Color.White
        Me.Block2Item32Yes.Appearance = Appearance192
        Me.Block2Item32Yes.BackColor = System.Drawing.Color.White
        Me.Block2Item32Yes.BackColorInternal = System.Drawing.Color.White
        Me.Block2Item32Yes.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Block2Item32Yes.Location = New System.Drawing.Point(485, 1056)
        Me.Block2Item32Yes.Name = "chkM2_No32_Ari"
        Me.Block2Item32Yes.Size = New System.Drawing.Size(17, 17)
        Me.Block2Item32Yes.TabIndex = 114
        '
        'chkM3_No32_Nashi
        '
        Appearance193.BackColor = System.Drawing.Color.White
        Me.chkM3_No32_Nashi.Appearance = Appearance193
        Me.chkM3_No32_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM3_No32_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM3_No32_Nashi.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkM3_No32_Nashi.Location = New System.Drawing.Point(674, 1056)
        Me.chkM3_No32_Nashi.Name = "chkM3_No32_Nashi"
        Me.chkM3_No32_Nashi.Size = New System.Drawing.Size(17, 17)
        Me.chkM3_No32_Nashi.TabIndex = 172
        '
        'Block3Item32Yes
        '
        Appearance194.BackColor = System.Drawing.Color.White
        Me.Block3Item32Yes.Appearance = Appearance194
        Me.Block3Item32Yes.BackColor = System.Drawing.Color.White
        Me.Block3Item32Yes.BackColorInternal = System.Drawing.Color.White
        Me.Block3Item32Yes.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Block3Item32Yes.Location = New System.Drawing.Point(633, 1056)
        Me.Block3Item32Yes.Name = "chkM3_No32_Ari"
        Me.Block3Item32Yes.Size = New System.Drawing.Size(17, 17)
        Me.Block3Item32Yes.TabIndex = 171
        '
        'txtNo30_Text
        '
        Me.txtNo30_Text.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo30_Text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo30_Text.HighlightText = True
        Me.txtNo30_Text.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo30_Text.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Sentence
        Me.txtNo30_Text.IsScaleChanging = False
        Me.txtNo30_Text.Location = New System.Drawing.Point(101, 1005)
        Me.txtNo30_Text.MaxLength = 20
        Me.txtNo30_Text.MaxRow = 2
        Me.txtNo30_Text.Name = "txtNo30_Text"
        Me.txtNo30_Text.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo30_Text.Size = New System.Drawing.Size(124, 28)
        Me.txtNo30_Text.TabIndex = 1
        Me.txtNo30_Text.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Error, 5000, False)
        '
        'txtM1_No11_From
        '
        Me.txtM1_No11_From.BackColor = System.Drawing.Color.White
        Me.txtM1_No11_From.ButtonWidth = 10
        Me.txtM1_No11_From.Day = 0
        Me.txtM1_No11_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No11_From.Era = ""
        Me.txtM1_No11_From.EraNumber = 0
        Me.txtM1_No11_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No11_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No11_From.Location = New System.Drawing.Point(338, 411)
        Me.txtM1_No11_From.Month = 0
        Me.txtM1_No11_From.Name = "txtM1_No11_From"
        Me.txtM1_No11_From.Size = New System.Drawing.Size(86, 14)
        Me.txtM1_No11_From.TabIndex = 16
        Me.txtM1_No11_From.Value = New Date(CType(0, Long))
        Me.txtM1_No11_From.Year = 0
        '
        'txtM1_No11_To
        '
        Me.txtM1_No11_To.BackColor = System.Drawing.Color.White
        Me.txtM1_No11_To.ButtonWidth = 10
        Me.txtM1_No11_To.Day = 0
        Me.txtM1_No11_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No11_To.Era = ""
        Me.txtM1_No11_To.EraNumber = 0
        Me.txtM1_No11_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No11_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No11_To.Location = New System.Drawing.Point(338, 426)
        Me.txtM1_No11_To.Month = 0
        Me.txtM1_No11_To.Name = "txtM1_No11_To"
        Me.txtM1_No11_To.Size = New System.Drawing.Size(86, 14)
        Me.txtM1_No11_To.TabIndex = 17
        Me.txtM1_No11_To.Value = New Date(CType(0, Long))
        Me.txtM1_No11_To.Year = 0
        '
        'txtM2_No11_From
        '
        Me.txtM2_No11_From.BackColor = System.Drawing.Color.White
        Me.txtM2_No11_From.ButtonWidth = 10
        Me.txtM2_No11_From.Day = 0
        Me.txtM2_No11_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No11_From.Era = ""
        Me.txtM2_No11_From.EraNumber = 0
        Me.txtM2_No11_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No11_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No11_From.Location = New System.Drawing.Point(485, 411)
        Me.txtM2_No11_From.Month = 0
        Me.txtM2_No11_From.Name = "txtM2_No11_From"
        Me.txtM2_No11_From.Size = New System.Drawing.Size(86, 14)
        Me.txtM2_No11_From.TabIndex = 73
        Me.txtM2_No11_From.Value = New Date(CType(0, Long))
        Me.txtM2_No11_From.Year = 0
        '
        'txtM2_No11_To
        '
        Me.txtM2_No11_To.BackColor = System.Drawing.Color.White
        Me.txtM2_No11_To.ButtonWidth = 10
        Me.txtM2_No11_To.Day = 0
        Me.txtM2_No11_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No11_To.Era = ""
        Me.txtM2_No11_To.EraNumber = 0
        Me.txtM2_No11_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No11_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No11_To.Location = New System.Drawing.Point(485, 426)
        Me.txtM2_No11_To.Month = 0
        Me.txtM2_No11_To.Name = "txtM2_No11_To"
        Me.txtM2_No11_To.Size = New System.Drawing.Size(86, 14)
        Me.txtM2_No11_To.TabIndex = 74
        Me.txtM2_No11_To.Value = New Date(CType(0, Long))
        Me.txtM2_No11_To.Year = 0
        '
        'txtM3_No11_From
        '
        Me.txtM3_No11_From.BackColor = System.Drawing.Color.White
        Me.txtM3_No11_From.ButtonWidth = 10
        Me.txtM3_No11_From.Day = 0
        Me.txtM3_No11_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No11_From.Era = ""
        Me.txtM3_No11_From.EraNumber = 0
        Me.txtM3_No11_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No11_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No11_From.Location = New System.Drawing.Point(635, 411)
        Me.txtM3_No11_From.Month = 0
        Me.txtM3_No11_From.Name = "txtM3_No11_From"
        Me.txtM3_No11_From.Size = New System.Drawing.Size(86, 14)
        Me.txtM3_No11_From.TabIndex = 130
        Me.txtM3_No11_From.Value = New Date(CType(0, Long))
        Me.txtM3_No11_From.Year = 0
        '
        'txtM3_No11_To
        '
        Me.txtM3_No11_To.BackColor = System.Drawing.Color.White
        Me.txtM3_No11_To.ButtonWidth = 10
        Me.txtM3_No11_To.Day = 0
        Me.txtM3_No11_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No11_To.Era = ""
        Me.txtM3_No11_To.EraNumber = 0
        Me.txtM3_No11_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No11_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No11_To.Location = New System.Drawing.Point(635, 426)
        Me.txtM3_No11_To.Month = 0
        Me.txtM3_No11_To.Name = "txtM3_No11_To"
        Me.txtM3_No11_To.Size = New System.Drawing.Size(86, 14)
        Me.txtM3_No11_To.TabIndex = 131
        Me.txtM3_No11_To.Value = New Date(CType(0, Long))
        Me.txtM3_No11_To.Year = 0
        '
        'txtM1_No25
        '
        Me.txtM1_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No25.HighlightText = True
        Me.txtM1_No25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No25.Location = New System.Drawing.Point(308, 842)
        Me.txtM1_No25.MaxLength = 20
        Me.txtM1_No25.Name = "txtM1_No25"
        Me.txtM1_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No25.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No25.TabIndex = 47
        Me.txtM1_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No31
        '
        Me.txtM1_No31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No31.HighlightText = True
        Me.txtM1_No31.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No31.Location = New System.Drawing.Point(308, 1024)
        Me.txtM1_No31.MaxLength = 20
        Me.txtM1_No31.Name = "txtM1_No31"
        Me.txtM1_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No31.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No31.TabIndex = 56
        Me.txtM1_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No29
        '
        Me.txtM1_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No29.HighlightText = True
        Me.txtM1_No29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No29.Location = New System.Drawing.Point(308, 964)
        Me.txtM1_No29.MaxLength = 20
        Me.txtM1_No29.Name = "txtM1_No29"
        Me.txtM1_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No29.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No29.TabIndex = 53
        Me.txtM1_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No27
        '
        Me.txtM1_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No27.HighlightText = True
        Me.txtM1_No27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No27.Location = New System.Drawing.Point(308, 903)
        Me.txtM1_No27.MaxLength = 20
        Me.txtM1_No27.Name = "txtM1_No27"
        Me.txtM1_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No27.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No27.TabIndex = 50
        Me.txtM1_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No23
        '
        Me.txtM1_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No23.HighlightText = True
        Me.txtM1_No23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No23.Location = New System.Drawing.Point(308, 781)
        Me.txtM1_No23.MaxLength = 20
        Me.txtM1_No23.Name = "txtM1_No23"
        Me.txtM1_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No23.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No23.TabIndex = 44
        Me.txtM1_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No21
        '
        Me.txtM1_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No21.HighlightText = True
        Me.txtM1_No21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No21.Location = New System.Drawing.Point(308, 721)
        Me.txtM1_No21.MaxLength = 20
        Me.txtM1_No21.Name = "txtM1_No21"
        Me.txtM1_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No21.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No21.TabIndex = 41
        Me.txtM1_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No19
        '
        Me.txtM1_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No19.HighlightText = True
        Me.txtM1_No19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No19.Location = New System.Drawing.Point(308, 660)
        Me.txtM1_No19.MaxLength = 20
        Me.txtM1_No19.Name = "txtM1_No19"
        Me.txtM1_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No19.Size = New System.Drawing.Size(144, 17)
        Me.txtM1_No19.TabIndex = 38
        Me.txtM1_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No25
        '
        Me.txtM2_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No25.HighlightText = True
        Me.txtM2_No25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No25.Location = New System.Drawing.Point(455, 842)
        Me.txtM2_No25.MaxLength = 20
        Me.txtM2_No25.Name = "txtM2_No25"
        Me.txtM2_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No25.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No25.TabIndex = 104
        Me.txtM2_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No31
        '
        Me.txtM2_No31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No31.HighlightText = True
        Me.txtM2_No31.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No31.Location = New System.Drawing.Point(455, 1024)
        Me.txtM2_No31.MaxLength = 20
        Me.txtM2_No31.Name = "txtM2_No31"
        Me.txtM2_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No31.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No31.TabIndex = 113
        Me.txtM2_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No29
        '
        Me.txtM2_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No29.HighlightText = True
        Me.txtM2_No29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No29.Location = New System.Drawing.Point(455, 964)
        Me.txtM2_No29.MaxLength = 20
        Me.txtM2_No29.Name = "txtM2_No29"
        Me.txtM2_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No29.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No29.TabIndex = 110
        Me.txtM2_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No27
        '
        Me.txtM2_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No27.HighlightText = True
        Me.txtM2_No27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No27.Location = New System.Drawing.Point(455, 903)
        Me.txtM2_No27.MaxLength = 20
        Me.txtM2_No27.Name = "txtM2_No27"
        Me.txtM2_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No27.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No27.TabIndex = 107
        Me.txtM2_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No23
        '
        Me.txtM2_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No23.HighlightText = True
        Me.txtM2_No23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No23.Location = New System.Drawing.Point(455, 781)
        Me.txtM2_No23.MaxLength = 20
        Me.txtM2_No23.Name = "txtM2_No23"
        Me.txtM2_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No23.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No23.TabIndex = 101
        Me.txtM2_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No21
        '
        Me.txtM2_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No21.HighlightText = True
        Me.txtM2_No21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No21.Location = New System.Drawing.Point(455, 721)
        Me.txtM2_No21.MaxLength = 20
        Me.txtM2_No21.Name = "txtM2_No21"
    End Sub

End Class
