Partial Class frmHtsB06x11
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlUriageMeisai.Controls.Add(Me.txtUriageJigyoNendo1To)
        Me.pnlUriageMeisai.Controls.Add(Me.txtUriageJigyoNendo1From)
        Me.pnlUriageMeisai.Controls.Add(Me.lblKaiteiUriageToki)
        Me.pnlUriageMeisai.Controls.Add(Me.NumberLabel4)
        Me.pnlUriageMeisai.Controls.Add(Me.NumberLabel3)
        Me.pnlUriageMeisai.Controls.Add(Me.NumberLabel2)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle9)
        Me.pnlUriageMeisai.Controls.Add(Me.txtUriageTogaiGetsusu1)
        Me.pnlUriageMeisai.Controls.Add(Me.txtRenketsuGetsusu1)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine25)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine17)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle5)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle4)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle20)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle7)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine19)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine37)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine33)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine31)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine29)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine27)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine23)
        Me.pnlUriageMeisai.Controls.Add(Me.txtUriageKin1)
        Me.pnlUriageMeisai.Controls.Add(Me.NumberLabel1)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine22)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine21)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine39)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine40)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine41)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle2)
        Me.pnlUriageMeisai.Controls.Add(Me.lblTitle3)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine114)
        Me.pnlUriageMeisai.Controls.Add(Me.llblTitle1)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine28)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine51)
        Me.pnlUriageMeisai.Controls.Add(Me.JalnorexLine116)
        Me.pnlUriageMeisai.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlUriageMeisai.Location = New System.Drawing.Point(1, 9)
        Me.pnlUriageMeisai.Name = "pnlUriageMeisai"
        Me.pnlUriageMeisai.Size = New System.Drawing.Size(831, 1192)
        Me.pnlUriageMeisai.TabIndex = 5
        Me.pnlUriageMeisai.TabStop = True
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine145.Location = New System.Drawing.Point(0, 1190)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(830, 1)
        Me.JalnorexLine145.TabIndex = 2163
        Me.JalnorexLine145.TabStop = False
        '
        'JalnorexLine144
        '
        Me.JalnorexLine144.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine144.Location = New System.Drawing.Point(438, 1136)
        Me.JalnorexLine144.Name = "JalnorexLine144"
        Me.JalnorexLine144.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine144.TabIndex = 2161
        Me.JalnorexLine144.TabStop = False
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine143.Location = New System.Drawing.Point(0, 1136)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine143.TabIndex = 2160
        Me.JalnorexLine143.TabStop = False
        '
        'lblTitle24
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblTitle24.Appearance = appearance15
        Me.lblTitle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle24.Location = New System.Drawing.Point(810, 1140)
        Me.lblTitle24.Name = "lblTitle24"
        Me.lblTitle24.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle24.TabIndex = 2158
        Me.lblTitle24.Text = "円"
        '
        'txtChoseiHikakuShikenGaku
        '
        Me.txtChoseiHikakuShikenGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiHikakuShikenGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiHikakuShikenGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiHikakuShikenGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiHikakuShikenGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiHikakuShikenGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiHikakuShikenGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiHikakuShikenGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiHikakuShikenGaku.Location = New System.Drawing.Point(676, 533)
        Me.txtChoseiHikakuShikenGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiHikakuShikenGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiHikakuShikenGaku.Name = "txtChoseiHikakuShikenGaku"
        Me.txtChoseiHikakuShikenGaku.ReadOnly = True
        Me.txtChoseiHikakuShikenGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiHikakuShikenGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiHikakuShikenGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiHikakuShikenGaku.TabIndex = 37
        Me.txtChoseiHikakuShikenGaku.TabStop = False
        Me.txtChoseiHikakuShikenGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChoseiHikakuShikenGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiHikakuShikenGaku.Value = Nothing
        '
        'txtChoseiKaiteiShikenGakuKei
        '
        Me.txtChoseiKaiteiShikenGakuKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGakuKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGakuKei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiKaiteiShikenGakuKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGakuKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGakuKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGakuKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGakuKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGakuKei.Location = New System.Drawing.Point(676, 477)
        Me.txtChoseiKaiteiShikenGakuKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGakuKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGakuKei.Name = "txtChoseiKaiteiShikenGakuKei"
        Me.txtChoseiKaiteiShikenGakuKei.ReadOnly = True
        Me.txtChoseiKaiteiShikenGakuKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiKaiteiShikenGakuKei.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGakuKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGakuKei.TabIndex = 36
        Me.txtChoseiKaiteiShikenGakuKei.TabStop = False
        Me.txtChoseiKaiteiShikenGakuKei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChoseiKaiteiShikenGakuKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKaiteiShikenGakuKei.Value = Nothing
        '
        'NumberLabel10
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.NumberLabel10.Appearance = appearance16
        Me.NumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel10.Location = New System.Drawing.Point(442, 1156)
        Me.NumberLabel10.Name = "lblNo10"
        Me.NumberLabel10.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel10.TabIndex = 2154
        Me.NumberLabel10.Text = "10"
        '
        'txtChoseiHikakuShikenGaku2
        '
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.txtChoseiHikakuShikenGaku2.Appearance = appearance49
        Me.txtChoseiHikakuShikenGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiHikakuShikenGaku2.Location = New System.Drawing.Point(12, 542)
        Me.txtChoseiHikakuShikenGaku2.Name = "txtChoseiHikakuShikenGaku2"
        Me.txtChoseiHikakuShikenGaku2.Size = New System.Drawing.Size(418, 22)
        Me.txtChoseiHikakuShikenGaku2.TabIndex = 2153
        Me.txtChoseiHikakuShikenGaku2.Text = "(4の計)÷(調整対象年度数)"
        '
        'txtChoseiHikakuShikenGaku1
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.txtChoseiHikakuShikenGaku1.Appearance = appearance45
        Me.txtChoseiHikakuShikenGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiHikakuShikenGaku1.JustifyFull = True
        Me.txtChoseiHikakuShikenGaku1.Location = New System.Drawing.Point(12, 520)
        Me.txtChoseiHikakuShikenGaku1.Name = "txtChoseiHikakuShikenGaku1"
        Me.txtChoseiHikakuShikenGaku1.Size = New System.Drawing.Size(418, 20)
        Me.txtChoseiHikakuShikenGaku1.TabIndex = 2152
        Me.txtChoseiHikakuShikenGaku1.Text = "比較試験研究費の額"
        '
        'txtChoseiKaiteiShikenGakuKei01
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.txtChoseiKaiteiShikenGakuKei01.Appearance = appearance5
        Me.txtChoseiKaiteiShikenGakuKei01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGakuKei01.Location = New System.Drawing.Point(318, 462)
        Me.txtChoseiKaiteiShikenGakuKei01.Name = "txtChoseiKaiteiShikenGakuKei01"
        Me.txtChoseiKaiteiShikenGakuKei01.Size = New System.Drawing.Size(26, 52)
        Me.txtChoseiKaiteiShikenGakuKei01.TabIndex = 2151
        Me.txtChoseiKaiteiShikenGakuKei01.Text = "計"
        '
        'JalnorexLine142
        '
        Me.JalnorexLine142.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine142.Location = New System.Drawing.Point(0, 1082)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine142.TabIndex = 2150
        Me.JalnorexLine142.TabStop = False
        '
        'txtChoseiKaiteiShikenGaku6
        '
        Me.txtChoseiKaiteiShikenGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiKaiteiShikenGaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku6.Location = New System.Drawing.Point(676, 424)
        Me.txtChoseiKaiteiShikenGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGaku6.Name = "txtChoseiKaiteiShikenGaku6"
        Me.txtChoseiKaiteiShikenGaku6.ReadOnly = True
        Me.txtChoseiKaiteiShikenGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiKaiteiShikenGaku6.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku6.TabIndex = 35
        Me.txtChoseiKaiteiShikenGaku6.TabStop = False
        Me.txtChoseiKaiteiShikenGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChoseiKaiteiShikenGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKaiteiShikenGaku6.Value = Nothing
        '
        'txtChoseiJigyoNendo6To
        '
        Me.txtChoseiJigyoNendo6To.ButtonWidth = 14
        Me.txtChoseiJigyoNendo6To.Day = 0
        Me.txtChoseiJigyoNendo6To.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo6To.Era = "令和"
        Me.txtChoseiJigyoNendo6To.EraNumber = 5
        Me.txtChoseiJigyoNendo6To.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo6To.EraSetting = True
        Me.txtChoseiJigyoNendo6To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo6To.Location = New System.Drawing.Point(60, 435)
        Me.txtChoseiJigyoNendo6To.Month = 0
        Me.txtChoseiJigyoNendo6To.Name = "txtChoseiJigyoNendo6To"
        Me.txtChoseiJigyoNendo6To.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo6To.TabIndex = 31
        Me.txtChoseiJigyoNendo6To.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo6To.Year = 0
        '
        'txtChoseiJigyoNendo6From
        '
        Me.txtChoseiJigyoNendo6From.ButtonWidth = 14
        Me.txtChoseiJigyoNendo6From.Day = 0
        Me.txtChoseiJigyoNendo6From.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo6From.Era = "令和"
        Me.txtChoseiJigyoNendo6From.EraNumber = 5
        Me.txtChoseiJigyoNendo6From.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo6From.EraSetting = True
        Me.txtChoseiJigyoNendo6From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo6From.Location = New System.Drawing.Point(60, 411)
        Me.txtChoseiJigyoNendo6From.Month = 0
        Me.txtChoseiJigyoNendo6From.Name = "txtChoseiJigyoNendo6From"
        Me.txtChoseiJigyoNendo6From.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo6From.TabIndex = 30
        Me.txtChoseiJigyoNendo6From.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo6From.Year = 0
        '
        'txtChoseiTogaiGetsusu6
        '
        Me.txtChoseiTogaiGetsusu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiTogaiGetsusu6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiTogaiGetsusu6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiTogaiGetsusu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiTogaiGetsusu6.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu6.Location = New System.Drawing.Point(522, 412)
        Me.txtChoseiTogaiGetsusu6.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu6.Name = "txtChoseiTogaiGetsusu6"
        Me.txtChoseiTogaiGetsusu6.ReadOnly = True
        Me.txtChoseiTogaiGetsusu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiTogaiGetsusu6.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiTogaiGetsusu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu6.TabIndex = 33
        Me.txtChoseiTogaiGetsusu6.TabStop = False
        Me.txtChoseiTogaiGetsusu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiTogaiGetsusu6.Value = Nothing
        '
        'txtChoseiRenketsuGetsusu6
        '
        Me.txtChoseiRenketsuGetsusu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiRenketsuGetsusu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiRenketsuGetsusu6.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu6.Location = New System.Drawing.Point(522, 438)
        Me.txtChoseiRenketsuGetsusu6.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu6.Name = "txtChoseiRenketsuGetsusu6"
        Me.txtChoseiRenketsuGetsusu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiRenketsuGetsusu6.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiRenketsuGetsusu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu6.TabIndex = 34
        Me.txtChoseiRenketsuGetsusu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiRenketsuGetsusu6.Value = Nothing
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine139.Location = New System.Drawing.Point(516, 434)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine139.TabIndex = 2147
        Me.JalnorexLine139.TabStop = False
        '
        'txtChoseiKin6
        '
        Me.txtChoseiKin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKin6.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiKin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin6.Location = New System.Drawing.Point(286, 424)
        Me.txtChoseiKin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKin6.Name = "txtChoseiKin6"
        Me.txtChoseiKin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiKin6.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin6.TabIndex = 32
        Me.txtChoseiKin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKin6.Value = Nothing
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine140.Location = New System.Drawing.Point(0, 1028)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine140.TabIndex = 2142
        Me.JalnorexLine140.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine138.Location = New System.Drawing.Point(466, 1136)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine138.TabIndex = 2141
        Me.JalnorexLine138.TabStop = False
        '
        'txtChoseiKaiteiShikenGaku5
        '
        Me.txtChoseiKaiteiShikenGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiKaiteiShikenGaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku5.Location = New System.Drawing.Point(676, 370)
        Me.txtChoseiKaiteiShikenGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGaku5.Name = "txtChoseiKaiteiShikenGaku5"
        Me.txtChoseiKaiteiShikenGaku5.ReadOnly = True
        Me.txtChoseiKaiteiShikenGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiKaiteiShikenGaku5.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku5.TabIndex = 29
        Me.txtChoseiKaiteiShikenGaku5.TabStop = False
        Me.txtChoseiKaiteiShikenGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChoseiKaiteiShikenGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKaiteiShikenGaku5.Value = Nothing
        '
        'txtChoseiJigyoNendo5To
        '
        Me.txtChoseiJigyoNendo5To.ButtonWidth = 14
        Me.txtChoseiJigyoNendo5To.Day = 0
        Me.txtChoseiJigyoNendo5To.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo5To.Era = "令和"
        Me.txtChoseiJigyoNendo5To.EraNumber = 5
        Me.txtChoseiJigyoNendo5To.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo5To.EraSetting = True
        Me.txtChoseiJigyoNendo5To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo5To.Location = New System.Drawing.Point(60, 381)
        Me.txtChoseiJigyoNendo5To.Month = 0
        Me.txtChoseiJigyoNendo5To.Name = "txtChoseiJigyoNendo5To"
        Me.txtChoseiJigyoNendo5To.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo5To.TabIndex = 25
        Me.txtChoseiJigyoNendo5To.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo5To.Year = 0
        '
        'txtChoseiJigyoNendo5From
        '
        Me.txtChoseiJigyoNendo5From.ButtonWidth = 14
        Me.txtChoseiJigyoNendo5From.Day = 0
        Me.txtChoseiJigyoNendo5From.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo5From.Era = "令和"
        Me.txtChoseiJigyoNendo5From.EraNumber = 5
        Me.txtChoseiJigyoNendo5From.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo5From.EraSetting = True
        Me.txtChoseiJigyoNendo5From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo5From.Location = New System.Drawing.Point(60, 357)
        Me.txtChoseiJigyoNendo5From.Month = 0
        Me.txtChoseiJigyoNendo5From.Name = "txtChoseiJigyoNendo5From"
        Me.txtChoseiJigyoNendo5From.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo5From.TabIndex = 24
        Me.txtChoseiJigyoNendo5From.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo5From.Year = 0
        '
        'txtChoseiTogaiGetsusu5
        '
        Me.txtChoseiTogaiGetsusu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu5.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiTogaiGetsusu5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiTogaiGetsusu5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiTogaiGetsusu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiTogaiGetsusu5.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu5.Location = New System.Drawing.Point(522, 358)
        Me.txtChoseiTogaiGetsusu5.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu5.Name = "txtChoseiTogaiGetsusu5"
        Me.txtChoseiTogaiGetsusu5.ReadOnly = True
        Me.txtChoseiTogaiGetsusu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiTogaiGetsusu5.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiTogaiGetsusu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu5.TabIndex = 27
        Me.txtChoseiTogaiGetsusu5.TabStop = False
        Me.txtChoseiTogaiGetsusu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiTogaiGetsusu5.Value = Nothing
        '
        'txtChoseiRenketsuGetsusu5
        '
        Me.txtChoseiRenketsuGetsusu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu5.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiRenketsuGetsusu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
