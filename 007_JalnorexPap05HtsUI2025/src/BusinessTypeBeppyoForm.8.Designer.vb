Option Strict On

Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで必要です"

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'コンピュータ上での変更は Windows フォーム デザイナーを使って行ってください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine33.TabIndex = 1134
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine103.Location = New System.Drawing.Point(4, 811)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine103.TabIndex = 1133
        Me.JalnorexLine103.TabStop = False
        '
        'lblHakensakiBiko
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblHakensakiBiko.Appearance = Appearance67
        Me.lblHakensakiBiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiBiko.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiBiko.Location = New System.Drawing.Point(725, 662)
        Me.lblHakensakiBiko.Name = "lblHakensakiBiko"
        Me.lblHakensakiBiko.Size = New System.Drawing.Size(85, 49)
        Me.lblHakensakiBiko.TabIndex = 1130
        Me.lblHakensakiBiko.Text = "備　考"
        '
        'lblHakensakiRoudoujikanJikan
        '
        Appearance68.TextHAlignAsString = "Right"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblHakensakiRoudoujikanJikan.Appearance = Appearance68
        Me.lblHakensakiRoudoujikanJikan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiRoudoujikanJikan.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiRoudoujikanJikan.Location = New System.Drawing.Point(692, 738)
        Me.lblHakensakiRoudoujikanJikan.Name = "lblHakensakiRoudoujikanJikan"
        Me.lblHakensakiRoudoujikanJikan.Size = New System.Drawing.Size(30, 23)
        Me.lblHakensakiRoudoujikanJikan.TabIndex = 1129
        Me.lblHakensakiRoudoujikanJikan.Text = "時間"
        '
        'lblHakensakiHakenninzuNin
        '
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblHakensakiHakenninzuNin.Appearance = Appearance69
        Me.lblHakensakiHakenninzuNin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiHakenninzuNin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiHakenninzuNin.Location = New System.Drawing.Point(696, 712)
        Me.lblHakensakiHakenninzuNin.Name = "lblHakensakiHakenninzuNin"
        Me.lblHakensakiHakenninzuNin.Size = New System.Drawing.Size(24, 24)
        Me.lblHakensakiHakenninzuNin.TabIndex = 1128
        Me.lblHakensakiHakenninzuNin.Text = "人"
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine102.Location = New System.Drawing.Point(580, 736)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine102.TabIndex = 1127
        Me.JalnorexLine102.TabStop = False
        '
        'txtHakensakiRodoNin1
        '
        Me.txtHakensakiRodoNin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakensakiRodoNin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoNin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakensakiRodoNin1.Location = New System.Drawing.Point(582, 714)
        Me.txtHakensakiRodoNin1.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakensakiRodoNin1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoNin1.Name = "txtHakensakiRodoNin1"
        Me.txtHakensakiRodoNin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoNin1.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoNin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoNin1.TabIndex = 65
        Me.txtHakensakiRodoNin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoNin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoNin1.Value = Nothing
        '
        'txtHakensakiRodoTime1
        '
        Me.txtHakensakiRodoTime1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakensakiRodoTime1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoTime1.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakensakiRodoTime1.Location = New System.Drawing.Point(582, 738)
        Me.txtHakensakiRodoTime1.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakensakiRodoTime1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoTime1.Name = "txtHakensakiRodoTime1"
        Me.txtHakensakiRodoTime1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoTime1.Size = New System.Drawing.Size(110, 21)
        Me.txtHakensakiRodoTime1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoTime1.TabIndex = 66
        Me.txtHakensakiRodoTime1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoTime1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoTime1.Value = Nothing
        '
        'txtHakensakiShiharaiGaku1
        '
        Me.txtHakensakiShiharaiGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakensakiShiharaiGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku1.Location = New System.Drawing.Point(448, 738)
        Me.txtHakensakiShiharaiGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku1.Name = "txtHakensakiShiharaiGaku1"
        Me.txtHakensakiShiharaiGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiShiharaiGaku1.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku1.TabIndex = 64
        Me.txtHakensakiShiharaiGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGaku1.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku1
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakensakiRodoHoshuKyuyoGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Location = New System.Drawing.Point(315, 738)
        Me.txtHakensakiRodoHoshuKyuyoGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Name = "txtHakensakiRodoHoshuKyuyoGaku1"
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku1.TabIndex = 63
        Me.txtHakensakiRodoHoshuKyuyoGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku1.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(4, 761)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine30.TabIndex = 1120
        Me.JalnorexLine30.TabStop = False
        '
        'txtBiko1
        '
        Me.txtBiko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko1.HighlightText = True
        Me.txtBiko1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.PlainText
        Me.txtBiko1.IsScaleChanging = False
        Me.txtBiko1.Location = New System.Drawing.Point(725, 715)
        Me.txtBiko1.MaxLength = 10
        Me.txtBiko1.MaxRow = 2
        Me.txtBiko1.Name = "txtBiko1"
        Me.txtBiko1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBiko1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko1.Size = New System.Drawing.Size(85, 42)
        Me.txtBiko1.TabIndex = 67
        Me.txtBiko1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(723, 661)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 550)
        Me.JalnorexLine50.TabIndex = 1117
        Me.JalnorexLine50.TabStop = False
        '
        'lblHakensakiRodoTime
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblHakensakiRodoTime.Appearance = Appearance70
        Me.lblHakensakiRodoTime.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiRodoTime.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiRodoTime.Location = New System.Drawing.Point(583, 688)
        Me.lblHakensakiRodoTime.Name = "lblHakensakiRodoTime"
        Me.lblHakensakiRodoTime.Size = New System.Drawing.Size(140, 22)
        Me.lblHakensakiRodoTime.TabIndex = 1116
        Me.lblHakensakiRodoTime.Text = "労働時間数"
        '
        'lblHakensakiRodoNin
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblHakensakiRodoNin.Appearance = Appearance71
        Me.lblHakensakiRodoNin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiRodoNin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiRodoNin.Location = New System.Drawing.Point(583, 664)
        Me.lblHakensakiRodoNin.Name = "lblHakensakiRodoNin"
        Me.lblHakensakiRodoNin.Size = New System.Drawing.Size(140, 25)
        Me.lblHakensakiRodoNin.TabIndex = 1115
        Me.lblHakensakiRodoNin.Text = "派 遣 人 数"
        '
        'lblHakensakiShiharaiGaku2
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblHakensakiShiharaiGaku2.Appearance = Appearance72
        Me.lblHakensakiShiharaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiShiharaiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiShiharaiGaku2.JustifyFull = True
        Me.lblHakensakiShiharaiGaku2.Location = New System.Drawing.Point(448, 686)
        Me.lblHakensakiShiharaiGaku2.Name = "lblHakensakiShiharaiGaku2"
        Me.lblHakensakiShiharaiGaku2.Size = New System.Drawing.Size(130, 25)
        Me.lblHakensakiShiharaiGaku2.TabIndex = 1113
        Me.lblHakensakiShiharaiGaku2.Text = "支払を受ける金額"
        '
        'lblHakensakiShiharaiGaku1
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblHakensakiShiharaiGaku1.Appearance = Appearance73
        Me.lblHakensakiShiharaiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiShiharaiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiShiharaiGaku1.JustifyFull = True
        Me.lblHakensakiShiharaiGaku1.Location = New System.Drawing.Point(447, 662)
        Me.lblHakensakiShiharaiGaku1.Name = "lblHakensakiShiharaiGaku1"
        Me.lblHakensakiShiharaiGaku1.Size = New System.Drawing.Size(130, 24)
        Me.lblHakensakiShiharaiGaku1.TabIndex = 1112
        Me.lblHakensakiShiharaiGaku1.Text = "派遣先から"
        '
        'lblHakensakiRodoHoshuKyuyoGaku2
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblHakensakiRodoHoshuKyuyoGaku2.Appearance = Appearance74
        Me.lblHakensakiRodoHoshuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiRodoHoshuKyuyoGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiRodoHoshuKyuyoGaku2.JustifyFull = True
        Me.lblHakensakiRodoHoshuKyuyoGaku2.Location = New System.Drawing.Point(313, 686)
        Me.lblHakensakiRodoHoshuKyuyoGaku2.Name = "lblHakensakiRodoHoshuKyuyoGaku2"
        Me.lblHakensakiRodoHoshuKyuyoGaku2.Size = New System.Drawing.Size(130, 25)
        Me.lblHakensakiRodoHoshuKyuyoGaku2.TabIndex = 1110
        Me.lblHakensakiRodoHoshuKyuyoGaku2.Text = "報酬給与額"
        '
        'lblHakensakiRodoHoshuKyuyoGaku1
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblHakensakiRodoHoshuKyuyoGaku1.Appearance = Appearance75
        Me.lblHakensakiRodoHoshuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiRodoHoshuKyuyoGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiRodoHoshuKyuyoGaku1.Location = New System.Drawing.Point(317, 662)
        Me.lblHakensakiRodoHoshuKyuyoGaku1.Name = "lblHakensakiRodoHoshuKyuyoGaku1"
        Me.lblHakensakiRodoHoshuKyuyoGaku1.Size = New System.Drawing.Size(120, 24)
        Me.lblHakensakiRodoHoshuKyuyoGaku1.TabIndex = 1109
        Me.lblHakensakiRodoHoshuKyuyoGaku1.Text = "派遣労働者等に支払う"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine100.Location = New System.Drawing.Point(445, 661)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(1, 600)
        Me.JalnorexLine100.TabIndex = 1111
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine57.Location = New System.Drawing.Point(4, 711)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine57.TabIndex = 1108
        Me.JalnorexLine57.TabStop = False
        '
        'lblHakensakiAddress
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblHakensakiAddress.Appearance = Appearance76
        Me.lblHakensakiAddress.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiAddress.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiAddress.Location = New System.Drawing.Point(145, 687)
        Me.lblHakensakiAddress.Name = "lblHakensakiAddress"
        Me.lblHakensakiAddress.Size = New System.Drawing.Size(167, 24)
        Me.lblHakensakiAddress.TabIndex = 1107
        Me.lblHakensakiAddress.Text = "住所又は所在地"
        '
        'lblHakensakiName
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblHakensakiName.Appearance = Appearance77
        Me.lblHakensakiName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensakiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensakiName.Location = New System.Drawing.Point(6, 687)
        Me.lblHakensakiName.Name = "lblHakensakiName"
        Me.lblHakensakiName.Size = New System.Drawing.Size(138, 24)
        Me.lblHakensakiName.TabIndex = 1106
        Me.lblHakensakiName.Text = "氏名又は名称"
        '
        'lblHakensaki
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblHakensaki.Appearance = Appearance78
        Me.lblHakensaki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakensaki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakensaki.Location = New System.Drawing.Point(6, 662)
        Me.lblHakensaki.Name = "lblHakensaki"
        Me.lblHakensaki.Size = New System.Drawing.Size(306, 24)
        Me.lblHakensaki.TabIndex = 1105
        Me.lblHakensaki.Text = "派遣を受けた者（派遣先）"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine56.Location = New System.Drawing.Point(4, 686)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(309, 1)
        Me.JalnorexLine56.TabIndex = 1104
        Me.JalnorexLine56.TabStop = False
        '
        'lblHakenmotoRodoTime
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblHakenmotoRodoTime.Appearance = Appearance79
        Me.lblHakenmotoRodoTime.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoRodoTime.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoRodoTime.Location = New System.Drawing.Point(466, 62)
        Me.lblHakenmotoRodoTime.Name = "lblHakenmotoRodoTime"
        Me.lblHakenmotoRodoTime.Size = New System.Drawing.Size(151, 24)
        Me.lblHakenmotoRodoTime.TabIndex = 986
        Me.lblHakenmotoRodoTime.Text = "労働時間数"
        '
        'lblSubTitle1
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = Appearance80
        Me.lblSubTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSubTitle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.Location = New System.Drawing.Point(6, 5)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(805, 30)
        Me.lblSubTitle1.TabIndex = 1
        Me.lblSubTitle1.Text = "労 働 者 派 遣 等 を 受 け た 法 人"
        '
        'lblSubTitle2
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblSubTitle2.Appearance = Appearance81
        Me.lblSubTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.Location = New System.Drawing.Point(6, 637)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(805, 24)
        Me.lblSubTitle2.TabIndex = 1103
        Me.lblSubTitle2.Text = "労 働 者 派 遣 等 を し た 法 人"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine24.Location = New System.Drawing.Point(4, 661)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine24.TabIndex = 1102
        Me.JalnorexLine24.TabStop = False
        '
        'txtHakenmotoAddress10
        '
        Me.txtHakenmotoAddress10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress10.HighlightText = True
        Me.txtHakenmotoAddress10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.PlainText
        Me.txtHakenmotoAddress10.IsScaleChanging = False
        Me.txtHakenmotoAddress10.Location = New System.Drawing.Point(146, 540)
        Me.txtHakenmotoAddress10.MaxLength = 20
        Me.txtHakenmotoAddress10.MaxRow = 2
        Me.txtHakenmotoAddress10.Name = "txtHakenmotoAddress10"
        Me.txtHakenmotoAddress10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress10.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress10.TabIndex = 56
        Me.txtHakenmotoAddress10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'txtHakenmotoName10
        '
        Me.txtHakenmotoName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName10.HighlightText = True
        Me.txtHakenmotoName10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.PlainText
        Me.txtHakenmotoName10.IsScaleChanging = False
        Me.txtHakenmotoName10.Location = New System.Drawing.Point(7, 540)
        Me.txtHakenmotoName10.MaxLength = 16
        Me.txtHakenmotoName10.MaxRow = 2
        Me.txtHakenmotoName10.Name = "txtHakenmotoName10"
        Me.txtHakenmotoName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName10.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName10.TabIndex = 55
        Me.txtHakenmotoName10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine32.Location = New System.Drawing.Point(4, 636)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine32.TabIndex = 1099
        Me.JalnorexLine32.TabStop = False
        '
        'txtHakenmotoShiharaiGaku10
        '
        Me.txtHakenmotoShiharaiGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakenmotoShiharaiGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku10.Location = New System.Drawing.Point(336, 563)
        Me.txtHakenmotoShiharaiGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku10.Name = "txtHakenmotoShiharaiGaku10"
        Me.txtHakenmotoShiharaiGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku10.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku10.TabIndex = 57
        Me.txtHakenmotoShiharaiGaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku10.Value = Nothing
        '
        'txtHakenmotoRodoTime10
        '
        Me.txtHakenmotoRodoTime10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime10.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakenmotoRodoTime10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime10.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime10.Location = New System.Drawing.Point(468, 563)
        Me.txtHakenmotoRodoTime10.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime10.Name = "txtHakenmotoRodoTime10"
        Me.txtHakenmotoRodoTime10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime10.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime10.TabIndex = 59
        Me.txtHakenmotoRodoTime10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime10.Value = Nothing
        '
        'txtHakenmotoRodoNin10
        '
        Me.txtHakenmotoRodoNin10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin10.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHakenmotoRodoNin10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin10.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
    End Sub
#End Region
End Class
