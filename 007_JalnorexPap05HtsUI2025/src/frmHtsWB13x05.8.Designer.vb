Partial Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtNo37.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo37.Size = New System.Drawing.Size(112, 18)
        Me.txtNo37.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo37.TabIndex = 153
        Me.txtNo37.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo37.Value = Nothing
        '
        'txtNo38
        '
        Me.txtNo38.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo38.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo38.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38.Location = New System.Drawing.Point(287, 1034)
        Me.txtNo38.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo38.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo38.Name = "txtNo38"
        Me.txtNo38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo38.Size = New System.Drawing.Size(112, 18)
        Me.txtNo38.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo38.TabIndex = 154
        Me.txtNo38.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo38.Value = Nothing
        '
        'txtNo39
        '
        Me.txtNo39.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo39.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39.Location = New System.Drawing.Point(612, 866)
        Me.txtNo39.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo39.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo39.Name = "txtNo39"
        Me.txtNo39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo39.Size = New System.Drawing.Size(112, 18)
        Me.txtNo39.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo39.TabIndex = 155
        Me.txtNo39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo39.Value = Nothing
        '
        'txtNo40
        '
        Me.txtNo40.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo40.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo40.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo40.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40.Location = New System.Drawing.Point(612, 888)
        Me.txtNo40.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo40.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo40.Name = "txtNo40"
        Me.txtNo40.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo40.Size = New System.Drawing.Size(112, 18)
        Me.txtNo40.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo40.TabIndex = 156
        Me.txtNo40.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo40.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo40.Value = Nothing
        '
        'txtNo41
        '
        Me.txtNo41.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo41.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41.Location = New System.Drawing.Point(612, 917)
        Me.txtNo41.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo41.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo41.Name = "txtNo41"
        Me.txtNo41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo41.Size = New System.Drawing.Size(112, 18)
        Me.txtNo41.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo41.TabIndex = 158
        Me.txtNo41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo41.Value = Nothing
        '
        'txtNo42
        '
        Me.txtNo42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo42.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42.Location = New System.Drawing.Point(612, 945)
        Me.txtNo42.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo42.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo42.Name = "txtNo42"
        Me.txtNo42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo42.Size = New System.Drawing.Size(112, 18)
        Me.txtNo42.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo42.TabIndex = 159
        Me.txtNo42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo42.Value = Nothing
        '
        'txtNo43
        '
        Me.txtNo43.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo43.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo43.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo43.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43.Location = New System.Drawing.Point(612, 968)
        Me.txtNo43.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo43.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo43.Name = "txtNo43"
        Me.txtNo43.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo43.Size = New System.Drawing.Size(112, 18)
        Me.txtNo43.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo43.TabIndex = 160
        Me.txtNo43.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo43.Value = Nothing
        '
        'txtNo44
        '
        Me.txtNo44.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo44.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo44.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44.Location = New System.Drawing.Point(612, 991)
        Me.txtNo44.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo44.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo44.Name = "txtNo44"
        Me.txtNo44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo44.Size = New System.Drawing.Size(112, 18)
        Me.txtNo44.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo44.TabIndex = 161
        Me.txtNo44.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo44.Value = Nothing
        '
        'txtNo45
        '
        Me.txtNo45.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo45.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo45.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo45.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo45.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45.Location = New System.Drawing.Point(612, 1013)
        Me.txtNo45.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo45.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo45.Name = "txtNo45"
        Me.txtNo45.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo45.Size = New System.Drawing.Size(112, 18)
        Me.txtNo45.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo45.TabIndex = 162
        Me.txtNo45.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo45.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo45.Value = Nothing
        '
        'txtNo46
        '
        Me.txtNo46.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo46.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo46.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo46.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo46.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46.Location = New System.Drawing.Point(612, 1036)
        Me.txtNo46.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo46.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo46.Name = "txtNo46"
        Me.txtNo46.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo46.Size = New System.Drawing.Size(112, 18)
        Me.txtNo46.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtNo46.TabIndex = 163
        Me.txtNo46.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNo46.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo46.Value = Nothing
        '
        'txtGou
        '
        Me.txtGou.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtGou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGou.HighlightText = True
        Me.txtGou.Location = New System.Drawing.Point(257, 88)
        Me.txtGou.MaxLength = 2
        Me.txtGou.Name = "txtGou"
        Me.txtGou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGou.Size = New System.Drawing.Size(18, 16)
        Me.txtGou.TabIndex = 1
        '
        'txtSonota
        '
        Me.txtSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonota.HighlightText = True
        Me.txtSonota.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonota.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtSonota.IsScaleChanging = False
        Me.txtSonota.Location = New System.Drawing.Point(206, 1070)
        Me.txtSonota.MaxLength = 60
        Me.txtSonota.MaxRow = 2
        Me.txtSonota.Name = "txtSonota"
        Me.txtSonota.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSonota.Size = New System.Drawing.Size(425, 32)
        Me.txtSonota.TabIndex = 164
        Me.txtSonota.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.[Default], 5000, False)
        '
        'txtM1_No03
        '
        Me.txtM1_No03.BackColor = System.Drawing.Color.White
        Me.txtM1_No03.ButtonWidth = 10
        Me.txtM1_No03.Day = 0
        Me.txtM1_No03.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No03.Era = ""
        Me.txtM1_No03.EraNumber = 0
        Me.txtM1_No03.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No03.Location = New System.Drawing.Point(285, 169)
        Me.txtM1_No03.Month = 0
        Me.txtM1_No03.Name = "txtM1_No03"
        Me.txtM1_No03.Size = New System.Drawing.Size(84, 18)
        Me.txtM1_No03.TabIndex = 4
        Me.txtM1_No03.Value = New Date(CType(0, Long))
        Me.txtM1_No03.Year = 0
        '
        'txtM2_No03
        '
        Me.txtM2_No03.BackColor = System.Drawing.Color.White
        Me.txtM2_No03.ButtonWidth = 10
        Me.txtM2_No03.Day = 0
        Me.txtM2_No03.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No03.Era = ""
        Me.txtM2_No03.EraNumber = 0
        Me.txtM2_No03.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No03.Location = New System.Drawing.Point(376, 169)
        Me.txtM2_No03.Month = 0
        Me.txtM2_No03.Name = "txtM2_No03"
        Me.txtM2_No03.Size = New System.Drawing.Size(84, 18)
        Me.txtM2_No03.TabIndex = 36
        Me.txtM2_No03.Value = New Date(CType(0, Long))
        Me.txtM2_No03.Year = 0
        '
        'txtM3_No03
        '
        Me.txtM3_No03.BackColor = System.Drawing.Color.White
        Me.txtM3_No03.ButtonWidth = 10
        Me.txtM3_No03.Day = 0
        Me.txtM3_No03.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No03.Era = ""
        Me.txtM3_No03.EraNumber = 0
        Me.txtM3_No03.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No03.Location = New System.Drawing.Point(467, 169)
        Me.txtM3_No03.Month = 0
        Me.txtM3_No03.Name = "txtM3_No03"
        Me.txtM3_No03.Size = New System.Drawing.Size(84, 18)
        Me.txtM3_No03.TabIndex = 67
        Me.txtM3_No03.Value = New Date(CType(0, Long))
        Me.txtM3_No03.Year = 0
        '
        'txtM4_No03
        '
        Me.txtM4_No03.BackColor = System.Drawing.Color.White
        Me.txtM4_No03.ButtonWidth = 10
        Me.txtM4_No03.Day = 0
        Me.txtM4_No03.DefaultValue = New Date(CType(0, Long))
        Me.txtM4_No03.Era = ""
        Me.txtM4_No03.EraNumber = 0
        Me.txtM4_No03.EraRangeDate = New Date(CType(0, Long))
        Me.txtM4_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No03.Location = New System.Drawing.Point(559, 169)
        Me.txtM4_No03.Month = 0
        Me.txtM4_No03.Name = "txtM4_No03"
        Me.txtM4_No03.Size = New System.Drawing.Size(84, 18)
        Me.txtM4_No03.TabIndex = 98
        Me.txtM4_No03.Value = New Date(CType(0, Long))
        Me.txtM4_No03.Year = 0
        '
        'txtM5_No03_Over
        '
        Me.txtM5_No03_Over.BackColor = System.Drawing.Color.White
        Me.txtM5_No03_Over.ButtonWidth = 10
        Me.txtM5_No03_Over.Day = 0
        Me.txtM5_No03_Over.DefaultValue = New Date(CType(0, Long))
        Me.txtM5_No03_Over.Era = ""
        Me.txtM5_No03_Over.EraNumber = 0
        Me.txtM5_No03_Over.EraRangeDate = New Date(CType(0, Long))
        Me.txtM5_No03_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No03_Over.Location = New System.Drawing.Point(654, 167)
        Me.txtM5_No03_Over.Month = 0
        Me.txtM5_No03_Over.Name = "txtM5_No03_Over"
        Me.txtM5_No03_Over.Size = New System.Drawing.Size(77, 12)
        Me.txtM5_No03_Over.TabIndex = 127
        Me.txtM5_No03_Over.Value = New Date(CType(0, Long))
        Me.txtM5_No03_Over.Year = 0
        '
        'txtM5_No03_Under
        '
        Me.txtM5_No03_Under.BackColor = System.Drawing.Color.White
        Me.txtM5_No03_Under.ButtonWidth = 10
        Me.txtM5_No03_Under.Day = 0
        Me.txtM5_No03_Under.DefaultValue = New Date(CType(0, Long))
        Me.txtM5_No03_Under.Era = ""
        Me.txtM5_No03_Under.EraNumber = 0
        Me.txtM5_No03_Under.EraRangeDate = New Date(CType(0, Long))
        Me.txtM5_No03_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No03_Under.Location = New System.Drawing.Point(654, 179)
        Me.txtM5_No03_Under.Month = 0
        Me.txtM5_No03_Under.Name = "txtM5_No03_Under"
        Me.txtM5_No03_Under.Size = New System.Drawing.Size(77, 12)
        Me.txtM5_No03_Under.TabIndex = 128
        Me.txtM5_No03_Under.Value = New Date(CType(0, Long))
        Me.txtM5_No03_Under.Year = 0
        '
        'txtM1_No06
        '
        Me.txtM1_No06.BackColor = System.Drawing.Color.White
        Me.txtM1_No06.ButtonWidth = 10
        Me.txtM1_No06.Day = 0
        Me.txtM1_No06.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No06.Era = ""
        Me.txtM1_No06.EraNumber = 0
        Me.txtM1_No06.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No06.Location = New System.Drawing.Point(285, 245)
        Me.txtM1_No06.Month = 0
        Me.txtM1_No06.Name = "txtM1_No06"
        Me.txtM1_No06.Size = New System.Drawing.Size(84, 18)
        Me.txtM1_No06.TabIndex = 7
        Me.txtM1_No06.Value = New Date(CType(0, Long))
        Me.txtM1_No06.Year = 0
        '
        'txtM2_No06
        '
        Me.txtM2_No06.BackColor = System.Drawing.Color.White
        Me.txtM2_No06.ButtonWidth = 10
        Me.txtM2_No06.Day = 0
        Me.txtM2_No06.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No06.Era = ""
        Me.txtM2_No06.EraNumber = 0
        Me.txtM2_No06.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No06.Location = New System.Drawing.Point(376, 245)
        Me.txtM2_No06.Month = 0
        Me.txtM2_No06.Name = "txtM2_No06"
        Me.txtM2_No06.Size = New System.Drawing.Size(84, 18)
        Me.txtM2_No06.TabIndex = 39
        Me.txtM2_No06.Value = New Date(CType(0, Long))
        Me.txtM2_No06.Year = 0
        '
        'txtM3_No06
        '
        Me.txtM3_No06.BackColor = System.Drawing.Color.White
        Me.txtM3_No06.ButtonWidth = 10
        Me.txtM3_No06.Day = 0
        Me.txtM3_No06.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No06.Era = ""
        Me.txtM3_No06.EraNumber = 0
        Me.txtM3_No06.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No06.Location = New System.Drawing.Point(467, 245)
        Me.txtM3_No06.Month = 0
        Me.txtM3_No06.Name = "txtM3_No06"
        Me.txtM3_No06.Size = New System.Drawing.Size(84, 18)
        Me.txtM3_No06.TabIndex = 70
        Me.txtM3_No06.Value = New Date(CType(0, Long))
        Me.txtM3_No06.Year = 0
        '
        'txtM4_No06
        '
        Me.txtM4_No06.BackColor = System.Drawing.Color.White
        Me.txtM4_No06.ButtonWidth = 10
        Me.txtM4_No06.Day = 0
        Me.txtM4_No06.DefaultValue = New Date(CType(0, Long))
        Me.txtM4_No06.Era = ""
        Me.txtM4_No06.EraNumber = 0
        Me.txtM4_No06.EraRangeDate = New Date(CType(0, Long))
        Me.txtM4_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No06.Location = New System.Drawing.Point(559, 245)
        Me.txtM4_No06.Month = 0
        Me.txtM4_No06.Name = "txtM4_No06"
        Me.txtM4_No06.Size = New System.Drawing.Size(84, 18)
        Me.txtM4_No06.TabIndex = 101
        Me.txtM4_No06.Value = New Date(CType(0, Long))
        Me.txtM4_No06.Year = 0
        '
        'txtM1_No15
        '
        Me.txtM1_No15.BackColor = System.Drawing.Color.White
        Me.txtM1_No15.ButtonWidth = 10
        Me.txtM1_No15.Day = 0
        Me.txtM1_No15.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No15.Era = ""
        Me.txtM1_No15.EraNumber = 0
        Me.txtM1_No15.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15.Location = New System.Drawing.Point(285, 458)
        Me.txtM1_No15.Month = 0
        Me.txtM1_No15.Name = "txtM1_No15"
        Me.txtM1_No15.Size = New System.Drawing.Size(84, 18)
        Me.txtM1_No15.TabIndex = 16
        Me.txtM1_No15.Value = New Date(CType(0, Long))
        Me.txtM1_No15.Year = 0
        '
        'txtM2_No15
        '
        Me.txtM2_No15.BackColor = System.Drawing.Color.White
        Me.txtM2_No15.ButtonWidth = 10
        Me.txtM2_No15.Day = 0
        Me.txtM2_No15.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No15.Era = ""
        Me.txtM2_No15.EraNumber = 0
        Me.txtM2_No15.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15.Location = New System.Drawing.Point(376, 458)
        Me.txtM2_No15.Month = 0
        Me.txtM2_No15.Name = "txtM2_No15"
        Me.txtM2_No15.Size = New System.Drawing.Size(84, 18)
        Me.txtM2_No15.TabIndex = 48
        Me.txtM2_No15.Value = New Date(CType(0, Long))
        Me.txtM2_No15.Year = 0
        '
        'txtM3_No15
        '
        Me.txtM3_No15.BackColor = System.Drawing.Color.White
        Me.txtM3_No15.ButtonWidth = 10
        Me.txtM3_No15.Day = 0
        Me.txtM3_No15.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No15.Era = ""
        Me.txtM3_No15.EraNumber = 0
        Me.txtM3_No15.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15.Location = New System.Drawing.Point(467, 458)
        Me.txtM3_No15.Month = 0
        Me.txtM3_No15.Name = "txtM3_No15"
        Me.txtM3_No15.Size = New System.Drawing.Size(84, 18)
        Me.txtM3_No15.TabIndex = 79
        Me.txtM3_No15.Value = New Date(CType(0, Long))
        Me.txtM3_No15.Year = 0
        '
        'txtM4_No15
        '
        Me.txtM4_No15.BackColor = System.Drawing.Color.White
        Me.txtM4_No15.ButtonWidth = 10
        Me.txtM4_No15.Day = 0
        Me.txtM4_No15.DefaultValue = New Date(CType(0, Long))
        Me.txtM4_No15.Era = ""
        Me.txtM4_No15.EraNumber = 0
        Me.txtM4_No15.EraRangeDate = New Date(CType(0, Long))
        Me.txtM4_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No15.Location = New System.Drawing.Point(559, 458)
        Me.txtM4_No15.Month = 0
        Me.txtM4_No15.Name = "txtM4_No15"
        Me.txtM4_No15.Size = New System.Drawing.Size(84, 18)
        Me.txtM4_No15.TabIndex = 110
        Me.txtM4_No15.Value = New Date(CType(0, Long))
        Me.txtM4_No15.Year = 0
        '
        'txtM1_No17
        '
        Me.txtM1_No17.BackColor = System.Drawing.Color.White
        Me.txtM1_No17.ButtonWidth = 10
        Me.txtM1_No17.Day = 0
        Me.txtM1_No17.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No17.Era = ""
        Me.txtM1_No17.EraNumber = 0
        Me.txtM1_No17.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17.Location = New System.Drawing.Point(285, 499)
        Me.txtM1_No17.Month = 0
        Me.txtM1_No17.Name = "txtM1_No17"
    End Sub

End Class
