Partial Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKoyoshaKyuyoGaku
        '
        Me.txtKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoGaku.Location = New System.Drawing.Point(278, 49)
        Me.txtKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyoGaku.Name = "txtKoyoshaKyuyoGaku"
        Me.txtKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoGaku.TabIndex = 1
        Me.txtKoyoshaKyuyoGaku.TabStop = False
        Me.txtKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoyoshaKyuyoGaku.Value = Nothing
        '
        'lblKoyoshaKyuyoGaku2
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGaku2.Appearance = appearance17
        Me.lblKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(2, 60)
        Me.lblKoyoshaKyuyoGaku2.Name = "lblKoyoshaKyuyoGaku2"
        Me.lblKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoGaku2.TabIndex = 2417
        Me.lblKoyoshaKyuyoGaku2.Text = "⑱"
        '
        'lblKoyoshaKyuyoGaku1
        '
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGaku1.Appearance = appearance18
        Me.lblKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(2, 40)
        Me.lblKoyoshaKyuyoGaku1.Name = "lblKoyoshaKyuyoGaku1"
        Me.lblKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoGaku1.TabIndex = 2416
        Me.lblKoyoshaKyuyoGaku1.Text = "雇用者給与等支給額"
        '
        'lblChoseiHikakuKoyoshaKyuyoGaku1
        '
        appearance19.TextVAlignAsString = "Middle"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Appearance = appearance19
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(412, 98)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Name = "lblChoseiHikakuKoyoshaKyuyoGaku1"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.TabIndex = 2413
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Text = "調整比較雇用者給与等支給額"
        '
        'lblChoseiHikakuKoyoshaKyuyoGakuNo
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Appearance = appearance20
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(660, 90)
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Name = "lblChoseiHikakuKoyoshaKyuyoGakuNo"
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.TabIndex = 2412
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Text = "⑫"
        '
        'lblChoseiKoyoshaKyuyoGakuYen
        '
        Me.lblChoseiKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGakuYen.Appearance = appearance22
        Me.lblChoseiKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(801, 30)
        Me.lblChoseiKoyoshaKyuyoGakuYen.Name = "lblChoseiKoyoshaKyuyoGakuYen"
        Me.lblChoseiKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblChoseiKoyoshaKyuyoGakuYen.TabIndex = 2411
        Me.lblChoseiKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblKojoTaishoKoyosha
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoKoyosha.Appearance = appearance6
        Me.lblKojoTaishoKoyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoKoyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKoyosha.JustifyFull = True
        Me.lblKojoTaishoKoyosha.Location = New System.Drawing.Point(110, 1)
        Me.lblKojoTaishoKoyosha.Name = "lblKojoTaishoKoyosha"
        Me.lblKojoTaishoKoyosha.Size = New System.Drawing.Size(600, 26)
        Me.lblKojoTaishoKoyosha.TabIndex = 2264
        Me.lblKojoTaishoKoyosha.Text = "控除対象雇用者給与等支給増加額の計算"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 151)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine93.TabIndex = 2257
        Me.JalnorexLine93.TabStop = False
        '
        'txtChoseiKoyoshaKyuyoGaku
        '
        Me.txtChoseiKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtChoseiKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoGaku.Location = New System.Drawing.Point(686, 49)
        Me.txtChoseiKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKoyoshaKyuyoGaku.Name = "txtChoseiKoyoshaKyuyoGaku"
        Me.txtChoseiKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtChoseiKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtChoseiKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoGaku.TabIndex = 4
        Me.txtChoseiKoyoshaKyuyoGaku.TabStop = False
        Me.txtChoseiKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChoseiKoyoshaKyuyoGaku.Value = Nothing
        '
        'lblChoseiKoyoshaKyuyoGaku1
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGaku1.Appearance = appearance1
        Me.lblChoseiKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblChoseiKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(412, 36)
        Me.lblChoseiKoyoshaKyuyoGaku1.Name = "lblChoseiKoyoshaKyuyoGaku1"
        Me.lblChoseiKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiKoyoshaKyuyoGaku1.TabIndex = 1326
        Me.lblChoseiKoyoshaKyuyoGaku1.Text = "調整雇用者給与等支給額"
        '
        'lblKoyoshaHikakkuKyuyoGaku1
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKoyoshaHikakkuKyuyoGaku1.Appearance = appearance2
        Me.lblKoyoshaHikakkuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaHikakkuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaHikakkuKyuyoGaku1.JustifyFull = True
        Me.lblKoyoshaHikakkuKyuyoGaku1.Location = New System.Drawing.Point(2, 102)
        Me.lblKoyoshaHikakkuKyuyoGaku1.Name = "lblKoyoshaHikakkuKyuyoGaku1"
        Me.lblKoyoshaHikakkuKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaHikakkuKyuyoGaku1.TabIndex = 1322
        Me.lblKoyoshaHikakkuKyuyoGaku1.Text = "比較雇用者給与等支給額"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine95.Location = New System.Drawing.Point(680, 27)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine95.TabIndex = 1319
        Me.JalnorexLine95.TabStop = False
        '
        'lblChoseiKoyoshaKyuyoGakuNo
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGakuNo.Appearance = appearance11
        Me.lblChoseiKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(660, 29)
        Me.lblChoseiKoyoshaKyuyoGakuNo.Name = "lblChoseiKoyoshaKyuyoGakuNo"
        Me.lblChoseiKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblChoseiKoyoshaKyuyoGakuNo.TabIndex = 1317
        Me.lblChoseiKoyoshaKyuyoGakuNo.Text = "⑪"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine96.Location = New System.Drawing.Point(658, 27)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine96.TabIndex = 1313
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine97.Location = New System.Drawing.Point(410, 27)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine97.TabIndex = 1310
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine98.Location = New System.Drawing.Point(270, 27)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine98.TabIndex = 1237
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.Location = New System.Drawing.Point(0, 89)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine99.TabIndex = 1246
        Me.JalnorexLine99.TabStop = False
        '
        'txtKoyoshaHikakkuKyuyoGaku
        '
        Me.txtKoyoshaHikakkuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaHikakkuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaHikakkuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtKoyoshaHikakkuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaHikakkuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaHikakkuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaHikakkuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaHikakkuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaHikakkuKyuyoGaku.Location = New System.Drawing.Point(278, 110)
        Me.txtKoyoshaHikakkuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaHikakkuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaHikakkuKyuyoGaku.Name = "txtKoyoshaHikakkuKyuyoGaku"
        Me.txtKoyoshaHikakkuKyuyoGaku.ReadOnly = True
        Me.txtKoyoshaHikakkuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoshaHikakkuKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaHikakkuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaHikakkuKyuyoGaku.TabIndex = 2
        Me.txtKoyoshaHikakkuKyuyoGaku.TabStop = False
        Me.txtKoyoshaHikakkuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoyoshaHikakkuKyuyoGaku.Value = Nothing
        '
        'lblKoyoshaKyuyoGakuYen
        '
        Me.lblKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGakuYen.Appearance = appearance21
        Me.lblKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(393, 30)
        Me.lblKoyoshaKyuyoGakuYen.Name = "lblKoyoshaKyuyoGakuYen"
        Me.lblKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblKoyoshaKyuyoGakuYen.TabIndex = 0
        Me.lblKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblKoyoshaHikakkuKyuyoGakuNo
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Appearance = appearance4
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Location = New System.Drawing.Point(250, 90)
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Name = "lblKoyoshaHikakkuKyuyoGakuNo"
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaHikakkuKyuyoGakuNo.TabIndex = 0
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Text = "⑨"
        '
        'lblKoyoshaKyuyoGakuNo
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGakuNo.Appearance = appearance5
        Me.lblKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(250, 29)
        Me.lblKoyoshaKyuyoGakuNo.Name = "lblKoyoshaKyuyoGakuNo"
        Me.lblKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoGakuNo.TabIndex = 0
        Me.lblKoyoshaKyuyoGakuNo.Text = "⑧"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine100.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine100.TabIndex = 1247
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine101.Location = New System.Drawing.Point(248, 27)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine101.TabIndex = 1238
        Me.JalnorexLine101.TabStop = False
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.txtKimatsuJughoinSu)
        Me.pnlTop.Controls.Add(Me.txtTekiyoKahiKbn)
        Me.pnlTop.Controls.Add(Me.chkMultiStakeHolderKbn)
        Me.pnlTop.Controls.Add(Me.lblKimatsuJughoinSuNin)
        Me.pnlTop.Controls.Add(Me.txtKimatsuShihonkinGaku)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGaku)
        Me.pnlTop.Controls.Add(Me.lblTekiyoKahiKbn)
        Me.pnlTop.Controls.Add(Me.JalnorexLine63)
        Me.pnlTop.Controls.Add(Me.lblKimatsuJughoinSu)
        Me.pnlTop.Controls.Add(Me.JalnorexLine87)
        Me.pnlTop.Controls.Add(Me.lblTekiyoKahiKbnNo)
        Me.pnlTop.Controls.Add(Me.JalnorexLine88)
        Me.pnlTop.Controls.Add(Me.JalnorexLine89)
        Me.pnlTop.Controls.Add(Me.JalnorexLine90)
        Me.pnlTop.Controls.Add(Me.JalnorexLine91)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGakuYen)
        Me.pnlTop.Controls.Add(Me.lblKimatsuJughoinSuNo)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGakuNo)
        Me.pnlTop.Controls.Add(Me.JalnorexLine94)
        Me.pnlTop.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTop.Location = New System.Drawing.Point(1, 1)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(820, 79)
        Me.pnlTop.TabIndex = 1
        Me.pnlTop.TabStop = True
        '
        'txtKimatsuJughoinSu
        '
        Me.txtKimatsuJughoinSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuJughoinSu.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtKimatsuJughoinSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuJughoinSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuJughoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuJughoinSu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuJughoinSu.Location = New System.Drawing.Point(278, 55)
        Me.txtKimatsuJughoinSu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatsuJughoinSu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatsuJughoinSu.Name = "txtKimatsuJughoinSu"
        Me.txtKimatsuJughoinSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKimatsuJughoinSu.Size = New System.Drawing.Size(126, 20)
        Me.txtKimatsuJughoinSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuJughoinSu.TabIndex = 2
        Me.txtKimatsuJughoinSu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKimatsuJughoinSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKimatsuJughoinSu.Value = Nothing
        '
        'txtTekiyoKahiKbn
        '
        Me.txtTekiyoKahiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKahiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKahiKbn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyoKahiKbn.Location = New System.Drawing.Point(730, 29)
        Me.txtTekiyoKahiKbn.Name = "txtTekiyoKahiKbn"
        Me.txtTekiyoKahiKbn.ReadOnly = True
        Me.txtTekiyoKahiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTekiyoKahiKbn.Size = New System.Drawing.Size(40, 20)
        Me.txtTekiyoKahiKbn.TabIndex = 4
        Me.txtTekiyoKahiKbn.TabStop = False
        Me.txtTekiyoKahiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTekiyoKahiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'chkMultiStakeHolderKbn
        '
        Me.chkMultiStakeHolderKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkMultiStakeHolderKbn.Location = New System.Drawing.Point(414, 4)
        Me.chkMultiStakeHolderKbn.Name = "chkMultiStakeHolderKbn"
        Me.chkMultiStakeHolderKbn.Size = New System.Drawing.Size(238, 24)
        Me.chkMultiStakeHolderKbn.TabIndex = 3
        Me.chkMultiStakeHolderKbn.Text = "マルチステークホルダー方針公表済"
        '
        'lblKimatsuJughoinSuNin
        '
        Me.lblKimatsuJughoinSuNin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKimatsuJughoinSuNin.Appearance = appearance15
        Me.lblKimatsuJughoinSuNin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJughoinSuNin.Location = New System.Drawing.Point(393, 41)
        Me.lblKimatsuJughoinSuNin.Name = "lblKimatsuJughoinSuNin"
        Me.lblKimatsuJughoinSuNin.Size = New System.Drawing.Size(15, 15)
        Me.lblKimatsuJughoinSuNin.TabIndex = 2417
        Me.lblKimatsuJughoinSuNin.Text = "人"
        '
        'txtKimatsuShihonkinGaku
        '
        Me.txtKimatsuShihonkinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtKimatsuShihonkinGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.Location = New System.Drawing.Point(278, 16)
        Me.txtKimatsuShihonkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonkinGaku.Name = "txtKimatsuShihonkinGaku"
        Me.txtKimatsuShihonkinGaku.ReadOnly = True
        Me.txtKimatsuShihonkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKimatsuShihonkinGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKimatsuShihonkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.TabIndex = 1
        Me.txtKimatsuShihonkinGaku.TabStop = False
        Me.txtKimatsuShihonkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKimatsuShihonkinGaku.Value = Nothing
        '
        'lblKimatsuShihonkinGaku
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGaku.Appearance = appearance12
        Me.lblKimatsuShihonkinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGaku.JustifyFull = True
        Me.lblKimatsuShihonkinGaku.Location = New System.Drawing.Point(2, 12)
        Me.lblKimatsuShihonkinGaku.Name = "lblKimatsuShihonkinGaku"
        Me.lblKimatsuShihonkinGaku.Size = New System.Drawing.Size(246, 16)
        Me.lblKimatsuShihonkinGaku.TabIndex = 2416
        Me.lblKimatsuShihonkinGaku.Text = "期末現在の資本金の額又は出資金の額"
        '
        'lblTekiyoKahiKbn
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblTekiyoKahiKbn.Appearance = appearance13
        Me.lblTekiyoKahiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoKahiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKahiKbn.JustifyFull = True
        Me.lblTekiyoKahiKbn.Location = New System.Drawing.Point(412, 28)
        Me.lblTekiyoKahiKbn.Name = "lblTekiyoKahiKbn"
        Me.lblTekiyoKahiKbn.Size = New System.Drawing.Size(246, 22)
        Me.lblTekiyoKahiKbn.TabIndex = 2413
        Me.lblTekiyoKahiKbn.Text = "適用可否"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 78)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine63.TabIndex = 2257
        Me.JalnorexLine63.TabStop = False
        '
        'lblKimatsuJughoinSu
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblKimatsuJughoinSu.Appearance = appearance14
        Me.lblKimatsuJughoinSu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsuJughoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJughoinSu.JustifyFull = True
        Me.lblKimatsuJughoinSu.Location = New System.Drawing.Point(2, 50)
        Me.lblKimatsuJughoinSu.Name = "lblKimatsuJughoinSu"
        Me.lblKimatsuJughoinSu.Size = New System.Drawing.Size(246, 16)
        Me.lblKimatsuJughoinSu.TabIndex = 1322
        Me.lblKimatsuJughoinSu.Text = "期末現在の常時使用する従業員の数"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine87.Location = New System.Drawing.Point(680, 0)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine87.TabIndex = 1319
        Me.JalnorexLine87.TabStop = False
        '
        'lblTekiyoKahiKbnNo
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblTekiyoKahiKbnNo.Appearance = appearance16
        Me.lblTekiyoKahiKbnNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKahiKbnNo.Location = New System.Drawing.Point(660, 1)
        Me.lblTekiyoKahiKbnNo.Name = "lblTekiyoKahiKbnNo"
        Me.lblTekiyoKahiKbnNo.Size = New System.Drawing.Size(20, 76)
        Me.lblTekiyoKahiKbnNo.TabIndex = 1317
        Me.lblTekiyoKahiKbnNo.Text = "③"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine88.Location = New System.Drawing.Point(658, 0)
        Me.JalnorexLine88.Name = "JalnorexLine88"
    End Sub

End Class
