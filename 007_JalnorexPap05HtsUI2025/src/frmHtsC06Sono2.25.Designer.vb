Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Location = New System.Drawing.Point(535, 122)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine32.TabIndex = 3256
        Me.JalnorexLine32.TabStop = False
        '
        'txtHeadKaisanShihonKingaku
        '
        Me.txtHeadKaisanShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKaisanShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKaisanShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtHeadKaisanShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKaisanShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKaisanShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKaisanShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKaisanShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.Location = New System.Drawing.Point(414, 193)
        Me.txtHeadKaisanShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKaisanShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKaisanShihonKingaku.Name = "txtHeadKaisanShihonKingaku"
        Me.txtHeadKaisanShihonKingaku.ReadOnly = True
        Me.txtHeadKaisanShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKaisanShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKaisanShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.TabIndex = 3262
        Me.txtHeadKaisanShihonKingaku.TabStop = False
        Me.txtHeadKaisanShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadKaisanShihonKingaku.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku3
        '
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku3.Appearance = Appearance145
        Me.lblHeadKaisanShihonKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku3.Location = New System.Drawing.Point(403, 197)
        Me.lblHeadKaisanShihonKingaku3.Name = "lblHeadKaisanShihonKingaku3"
        Me.lblHeadKaisanShihonKingaku3.Size = New System.Drawing.Size(136, 15)
        Me.lblHeadKaisanShihonKingaku3.TabIndex = 3261
        Me.lblHeadKaisanShihonKingaku3.Text = "(　　　　　　　　   )"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(600, 122)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine6.TabIndex = 3276
        Me.JalnorexLine6.TabStop = False
        '
        'txtKimatsuShihonGassan
        '
        Me.txtKimatsuShihonGassan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuShihonGassan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.Location = New System.Drawing.Point(709, 267)
        Me.txtKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonGassan.Name = "txtKimatsuShihonGassan"
        Me.txtKimatsuShihonGassan.ReadOnly = True
        Me.txtKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonGassan.Size = New System.Drawing.Size(112, 20)
        Me.txtKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.TabIndex = 3273
        Me.txtKimatsuShihonGassan.TabStop = False
        Me.txtKimatsuShihonGassan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonGassan.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(721, 215)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine26.TabIndex = 3267
        Me.JalnorexLine26.TabStop = False
        '
        'lblHeadKimatsuShihonKingaku2
        '
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku2.Appearance = Appearance147
        Me.lblHeadKimatsuShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku2.Location = New System.Drawing.Point(304, 185)
        Me.lblHeadKimatsuShihonKingaku2.Name = "lblHeadKimatsuShihonKingaku2"
        Me.lblHeadKimatsuShihonKingaku2.Size = New System.Drawing.Size(94, 13)
        Me.lblHeadKimatsuShihonKingaku2.TabIndex = 3259
        Me.lblHeadKimatsuShihonKingaku2.Text = "資本金の額"
        '
        'lblKimatsuShihonGassan1
        '
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGassan1.Appearance = Appearance146
        Me.lblKimatsuShihonGassan1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonGassan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGassan1.JustifyFull = True
        Me.lblKimatsuShihonGassan1.Location = New System.Drawing.Point(544, 262)
        Me.lblKimatsuShihonGassan1.Name = "lblKimatsuShihonGassan1"
        Me.lblKimatsuShihonGassan1.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonGassan1.TabIndex = 3270
        Me.lblKimatsuShihonGassan1.Text = "期末現在の資本金の額及び"
        '
        'lblHeadKimatsuShihonKingaku1
        '
        Appearance149.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku1.Appearance = Appearance149
        Me.lblHeadKimatsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku1.Location = New System.Drawing.Point(304, 171)
        Me.lblHeadKimatsuShihonKingaku1.Name = "lblHeadKimatsuShihonKingaku1"
        Me.lblHeadKimatsuShihonKingaku1.Size = New System.Drawing.Size(94, 13)
        Me.lblHeadKimatsuShihonKingaku1.TabIndex = 3257
        Me.lblHeadKimatsuShihonKingaku1.Text = "期末現在の"
        '
        'txtHiChushoHojinKbn
        '
        Me.txtHiChushoHojinKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHiChushoHojinKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHiChushoHojinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiChushoHojinKbn.Location = New System.Drawing.Point(725, 227)
        Me.txtHiChushoHojinKbn.Name = "txtHiChushoHojinKbn"
        Me.txtHiChushoHojinKbn.ReadOnly = True
        Me.txtHiChushoHojinKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHiChushoHojinKbn.Size = New System.Drawing.Size(96, 20)
        Me.txtHiChushoHojinKbn.TabIndex = 3264
        Me.txtHiChushoHojinKbn.TabStop = False
        Me.txtHiChushoHojinKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHiChushoHojinKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKimatsuShihonGassan2
        '
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGassan2.Appearance = Appearance148
        Me.lblKimatsuShihonGassan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonGassan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGassan2.JustifyFull = True
        Me.lblKimatsuShihonGassan2.Location = New System.Drawing.Point(544, 277)
        Me.lblKimatsuShihonGassan2.Name = "lblKimatsuShihonGassan2"
        Me.lblKimatsuShihonGassan2.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonGassan2.TabIndex = 3272
        Me.lblKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(343, 122)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine17.TabIndex = 3274
        Me.JalnorexLine17.TabStop = False
        '
        'txtHeadKimatsuShihonKingaku
        '
        Me.txtHeadKimatsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtHeadKimatsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKimatsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.Location = New System.Drawing.Point(414, 171)
        Me.txtHeadKimatsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuShihonKingaku.Name = "txtHeadKimatsuShihonKingaku"
        Me.txtHeadKimatsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKimatsuShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKimatsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.TabIndex = 3251
        Me.txtHeadKimatsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadKimatsuShihonKingaku.Value = Nothing
        '
        'lblHiChushoHojinKbn1
        '
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblHiChushoHojinKbn1.Appearance = Appearance150
        Me.lblHiChushoHojinKbn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiChushoHojinKbn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiChushoHojinKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn1.JustifyFull = True
        Me.lblHiChushoHojinKbn1.Location = New System.Drawing.Point(538, 222)
        Me.lblHiChushoHojinKbn1.Name = "lblHiChushoHojinKbn1"
        Me.lblHiChushoHojinKbn1.Size = New System.Drawing.Size(181, 15)
        Me.lblHiChushoHojinKbn1.TabIndex = 3265
        Me.lblHiChushoHojinKbn1.Text = "資本金の額が1億円以下の普通法人"
        '
        'lblHiChushoHojinKbn2
        '
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblHiChushoHojinKbn2.Appearance = Appearance151
        Me.lblHiChushoHojinKbn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiChushoHojinKbn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiChushoHojinKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn2.JustifyFull = True
        Me.lblHiChushoHojinKbn2.Location = New System.Drawing.Point(538, 239)
        Me.lblHiChushoHojinKbn2.Name = "lblHiChushoHojinKbn2"
        Me.lblHiChushoHojinKbn2.Size = New System.Drawing.Size(181, 15)
        Me.lblHiChushoHojinKbn2.TabIndex = 3266
        Me.lblHiChushoHojinKbn2.Text = "のうち中小法人等に該当しないもの"
        '
        'txtKimatsuShihonto
        '
        Me.txtKimatsuShihonto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKimatsuShihonto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKimatsuShihonto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.Location = New System.Drawing.Point(709, 300)
        Me.txtKimatsuShihonto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonto.Name = "txtKimatsuShihonto"
        Me.txtKimatsuShihonto.ReadOnly = True
        Me.txtKimatsuShihonto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonto.Size = New System.Drawing.Size(112, 20)
        Me.txtKimatsuShihonto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.TabIndex = 18
        Me.txtKimatsuShihonto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonto.Value = Nothing
        '
        'lblHeadKeiriKana
        '
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblHeadKeiriKana.Appearance = Appearance152
        Me.lblHeadKeiriKana.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKeiriKana.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKeiriKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKeiriKana.Location = New System.Drawing.Point(545, 124)
        Me.lblHeadKeiriKana.Name = "lblHeadKeiriKana"
        Me.lblHeadKeiriKana.Size = New System.Drawing.Size(44, 15)
        Me.lblHeadKeiriKana.TabIndex = 3275
        Me.lblHeadKeiriKana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine114.Location = New System.Drawing.Point(704, 260)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(1, 65)
        Me.JalnorexLine114.TabIndex = 3271
        Me.JalnorexLine114.TabStop = False
        '
        'lblKimatsuShihonto1
        '
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto1.Appearance = Appearance156
        Me.lblKimatsuShihonto1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonto1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto1.JustifyFull = True
        Me.lblKimatsuShihonto1.Location = New System.Drawing.Point(544, 296)
        Me.lblKimatsuShihonto1.Name = "lblKimatsuShihonto1"
        Me.lblKimatsuShihonto1.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonto1.TabIndex = 3268
        Me.lblKimatsuShihonto1.Text = "期末現在の"
        '
        'lblHeadKeiriName
        '
        Appearance157.TextHAlignAsString = "Center"
        Appearance157.TextVAlignAsString = "Middle"
        Me.lblHeadKeiriName.Appearance = Appearance157
        Me.lblHeadKeiriName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKeiriName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKeiriName.Location = New System.Drawing.Point(538, 142)
        Me.lblHeadKeiriName.Name = "lblHeadKeiriName"
        Me.lblHeadKeiriName.Size = New System.Drawing.Size(60, 22)
        Me.lblHeadKeiriName.TabIndex = 3263
        Me.lblHeadKeiriName.Text = "経理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "氏　　　名"
        '
        'txtKeiriSekininshaFurigana
        '
        Me.txtKeiriSekininshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriSekininshaFurigana.Format = "H"
        Me.txtKeiriSekininshaFurigana.HighlightText = True
        Me.txtKeiriSekininshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKeiriSekininshaFurigana.Location = New System.Drawing.Point(604, 124)
        Me.txtKeiriSekininshaFurigana.MaxLength = 30
        Me.txtKeiriSekininshaFurigana.Name = "txtKeiriSekininshaFurigana"
        Me.txtKeiriSekininshaFurigana.ReadOnly = True
        Me.txtKeiriSekininshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriSekininshaFurigana.Size = New System.Drawing.Size(217, 20)
        Me.txtKeiriSekininshaFurigana.TabIndex = 15
        Me.txtKeiriSekininshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHeadKeiriName
        '
        Me.txtHeadKeiriName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKeiriName.HighlightText = True
        Me.txtHeadKeiriName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadKeiriName.Location = New System.Drawing.Point(604, 146)
        Me.txtHeadKeiriName.MaxLength = 30
        Me.txtHeadKeiriName.Name = "txtHeadKeiriName"
        Me.txtHeadKeiriName.ReadOnly = True
        Me.txtHeadKeiriName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKeiriName.Size = New System.Drawing.Size(217, 20)
        Me.txtHeadKeiriName.TabIndex = 16
        Me.txtHeadKeiriName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 260)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine35.TabIndex = 3258
        Me.JalnorexLine35.TabStop = False
        '
        'txtHeadShumoku
        '
        Me.txtHeadShumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShumoku.HighlightText = True
        Me.txtHeadShumoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadShumoku.Location = New System.Drawing.Point(604, 181)
        Me.txtHeadShumoku.MaxLength = 34
        Me.txtHeadShumoku.Name = "txtHeadShumoku"
        Me.txtHeadShumoku.ReadOnly = True
        Me.txtHeadShumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadShumoku.Size = New System.Drawing.Size(217, 20)
        Me.txtHeadShumoku.TabIndex = 17
        Me.txtHeadShumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHeadShumoku
        '
        Appearance158.TextHAlignAsString = "Center"
        Appearance158.TextVAlignAsString = "Middle"
        Me.lblHeadShumoku.Appearance = Appearance158
        Me.lblHeadShumoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShumoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShumoku.Location = New System.Drawing.Point(540, 181)
        Me.lblHeadShumoku.Name = "lblHeadShumoku"
        Me.lblHeadShumoku.Size = New System.Drawing.Size(56, 20)
        Me.lblHeadShumoku.TabIndex = 3255
        Me.lblHeadShumoku.Text = "事業種目"
        '
        'lblKaisanShihonShihonJoyokinGassanGaku2
        '
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Appearance = Appearance154
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Location = New System.Drawing.Point(403, 243)
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Name = "lblKaisanShihonShihonJoyokinGassanGaku2"
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Size = New System.Drawing.Size(136, 15)
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.TabIndex = 3281
        Me.lblKaisanShihonShihonJoyokinGassanGaku2.Text = "(　　　　　　　　   )"
        '
        'lblShihonShihonJoyokinGassanGaku2
        '
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblShihonShihonJoyokinGassanGaku2.Appearance = Appearance153
        Me.lblShihonShihonJoyokinGassanGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonShihonJoyokinGassanGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonShihonJoyokinGassanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShihonJoyokinGassanGaku2.JustifyFull = True
        Me.lblShihonShihonJoyokinGassanGaku2.Location = New System.Drawing.Point(298, 231)
        Me.lblShihonShihonJoyokinGassanGaku2.Name = "lblShihonShihonJoyokinGassanGaku2"
        Me.lblShihonShihonJoyokinGassanGaku2.Size = New System.Drawing.Size(105, 12)
        Me.lblShihonShihonJoyokinGassanGaku2.TabIndex = 3279
        Me.lblShihonShihonJoyokinGassanGaku2.Text = "資本剰余金の額の合算額"
        '
        'lblShihonShihonJoyokinGassanGaku1
        '
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblShihonShihonJoyokinGassanGaku1.Appearance = Appearance155
        Me.lblShihonShihonJoyokinGassanGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonShihonJoyokinGassanGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonShihonJoyokinGassanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShihonJoyokinGassanGaku1.JustifyFull = True
        Me.lblShihonShihonJoyokinGassanGaku1.Location = New System.Drawing.Point(298, 217)
        Me.lblShihonShihonJoyokinGassanGaku1.Name = "lblShihonShihonJoyokinGassanGaku1"
        Me.lblShihonShihonJoyokinGassanGaku1.Size = New System.Drawing.Size(105, 12)
        Me.lblShihonShihonJoyokinGassanGaku1.TabIndex = 3278
        Me.lblShihonShihonJoyokinGassanGaku1.Text = "期末現在の資本金の額及び"
        '
        'txtHeadHojin
        '
        Me.txtHeadHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojin.HighlightText = True
        Me.txtHeadHojin.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadHojin.Location = New System.Drawing.Point(54, 285)
        Me.txtHeadHojin.MaxLength = 40
        Me.txtHeadHojin.MaxLineCount = 1
        Me.txtHeadHojin.Multiline = True
        Me.txtHeadHojin.Name = "txtHeadHojin"
        Me.txtHeadHojin.ReadOnly = True
        Me.txtHeadHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadHojin.Size = New System.Drawing.Size(215, 37)
        Me.txtHeadHojin.TabIndex = 12
        '
        'txtHeadAddress2
        '
        Me.txtHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeadAddress2.HighlightText = True
        Me.txtHeadAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtHeadAddress2.IsScaleChanging = False
        Me.txtHeadAddress2.Location = New System.Drawing.Point(54, 170)
        Me.txtHeadAddress2.MaxLength = 30
        Me.txtHeadAddress2.MaxRow = 2
        Me.txtHeadAddress2.Name = "txtHeadAddress2"
        Me.txtHeadAddress2.ReadOnly = True
        Me.txtHeadAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtHeadAddress2.Size = New System.Drawing.Size(215, 33)
        Me.txtHeadAddress2.TabIndex = 9
        Me.txtHeadAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHeadAddress1
        '
        Me.txtHeadAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeadAddress1.HighlightText = True
        Me.txtHeadAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtHeadAddress1.IsScaleChanging = False
        Me.txtHeadAddress1.Location = New System.Drawing.Point(54, 133)
        Me.txtHeadAddress1.MaxLength = 30
        Me.txtHeadAddress1.MaxRow = 2
        Me.txtHeadAddress1.Name = "txtHeadAddress1"
        Me.txtHeadAddress1.ReadOnly = True
        Me.txtHeadAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtHeadAddress1.Size = New System.Drawing.Size(215, 33)
        Me.txtHeadAddress1.TabIndex = 8
        Me.txtHeadAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHojinNozeichiAddress1
        '
        Me.txtHojinNozeichiAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
