Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    '''<summary>
    ''' デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoNendoFrom2
        '
        Me.txtJigyoNendoFrom2.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom2.TabIndex = 10
        Me.txtJigyoNendoFrom2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.Year = 0
        '
        'txtKojoGendogakuOverZenkikurikoshigaku2
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Location = New System.Drawing.Point(518, 270)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Name = "txtKojoGendogakuOverZenkikurikoshigaku2"
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.TabIndex = 21
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku2
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Location = New System.Drawing.Point(208, 270)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Name = "txtShichosonYoyugakuZenkikurikoshigaku2"
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.TabIndex = 18
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Value = Nothing
        '
        'lblShichoson2
        '
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblShichoson2.Appearance = Appearance77
        Me.lblShichoson2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson2.JustifyFull = True
        Me.lblShichoson2.Location = New System.Drawing.Point(126, 271)
        Me.lblShichoson2.Name = "lblShichoson2"
        Me.lblShichoson2.Size = New System.Drawing.Size(74, 16)
        Me.lblShichoson2.TabIndex = 1325
        Me.lblShichoson2.Text = "市町村民税"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopAndBottom
        Me.JalnorexLine46.Location = New System.Drawing.Point(123, 260)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine46.TabIndex = 1324
        Me.JalnorexLine46.TabStop = False
        '
        'txtDofukenYoyugakuZenkikurikoshigaku2
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Location = New System.Drawing.Point(208, 232)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Name = "txtDofukenYoyugakuZenkikurikoshigaku2"
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.TabIndex = 15
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopAndBottom
        Me.JalnorexLine52.Location = New System.Drawing.Point(123, 222)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine52.TabIndex = 1323
        Me.JalnorexLine52.TabStop = False
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku2
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Location = New System.Drawing.Point(208, 198)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku2"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.TabIndex = 12
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku2.Value = Nothing
        '
        'lblDofuken2
        '
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblDofuken2.Appearance = Appearance82
        Me.lblDofuken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken2.JustifyFull = True
        Me.lblDofuken2.Location = New System.Drawing.Point(126, 233)
        Me.lblDofuken2.Name = "lblDofuken2"
        Me.lblDofuken2.Size = New System.Drawing.Size(74, 16)
        Me.lblDofuken2.TabIndex = 1322
        Me.lblDofuken2.Text = "道府県民税"
        '
        'lblKokuzei2
        '
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblKokuzei2.Appearance = Appearance89
        Me.lblKokuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei2.JustifyFull = True
        Me.lblKokuzei2.Location = New System.Drawing.Point(126, 194)
        Me.lblKokuzei2.Name = "lblKokuzei2"
        Me.lblKokuzei2.Size = New System.Drawing.Size(74, 16)
        Me.lblKokuzei2.TabIndex = 1321
        Me.lblKokuzei2.Text = "国税"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopAndBottom
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine43.TabIndex = 1310
        Me.JalnorexLine43.TabStop = False
        '
        'lblKojoGendogakuOverTokiMinashigaku2
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOverTokiMinashigaku2.Appearance = Appearance90
        Me.lblKojoGendogakuOverTokiMinashigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuOverTokiMinashigaku2.JustifyFull = True
        Me.lblKojoGendogakuOverTokiMinashigaku2.Location = New System.Drawing.Point(621, 43)
        Me.lblKojoGendogakuOverTokiMinashigaku2.Name = "lblKojoGendogakuOverTokiMinashigaku2"
        Me.lblKojoGendogakuOverTokiMinashigaku2.Size = New System.Drawing.Size(93, 16)
        Me.lblKojoGendogakuOverTokiMinashigaku2.TabIndex = 1309
        Me.lblKojoGendogakuOverTokiMinashigaku2.Text = "みなす額"
        '
        'txtKojoGendogakuOverTokiMinashigaku1
        '
        Me.txtKojoGendogakuOverTokiMinashigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtKojoGendogakuOverTokiMinashigaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtKojoGendogakuOverTokiMinashigaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiMinashigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiMinashigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiMinashigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku1.Location = New System.Drawing.Point(620, 151)
        Me.txtKojoGendogakuOverTokiMinashigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiMinashigaku1.Name = "txtKojoGendogakuOverTokiMinashigaku1"
        Me.txtKojoGendogakuOverTokiMinashigaku1.ReadOnly = True
        Me.txtKojoGendogakuOverTokiMinashigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiMinashigaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiMinashigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku1.TabIndex = 9
        Me.txtKojoGendogakuOverTokiMinashigaku1.TabStop = False
        Me.txtKojoGendogakuOverTokiMinashigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiMinashigaku1.Value = Nothing
        '
        'txtShichosonYoyugakuTokiKasangaku1
        '
        Me.txtShichosonYoyugakuTokiKasangaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtShichosonYoyugakuTokiKasangaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtShichosonYoyugakuTokiKasangaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiKasangaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiKasangaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiKasangaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku1.Location = New System.Drawing.Point(312, 151)
        Me.txtShichosonYoyugakuTokiKasangaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiKasangaku1.Name = "txtShichosonYoyugakuTokiKasangaku1"
        Me.txtShichosonYoyugakuTokiKasangaku1.ReadOnly = True
        Me.txtShichosonYoyugakuTokiKasangaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuTokiKasangaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiKasangaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku1.TabIndex = 7
        Me.txtShichosonYoyugakuTokiKasangaku1.TabStop = False
        Me.txtShichosonYoyugakuTokiKasangaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiKasangaku1.Value = Nothing
        '
        'txtDofukenYoyugakuTokiKasangaku1
        '
        Me.txtDofukenYoyugakuTokiKasangaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtDofukenYoyugakuTokiKasangaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtDofukenYoyugakuTokiKasangaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiKasangaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiKasangaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiKasangaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku1.Location = New System.Drawing.Point(312, 113)
        Me.txtDofukenYoyugakuTokiKasangaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiKasangaku1.Name = "txtDofukenYoyugakuTokiKasangaku1"
        Me.txtDofukenYoyugakuTokiKasangaku1.ReadOnly = True
        Me.txtDofukenYoyugakuTokiKasangaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuTokiKasangaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiKasangaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku1.TabIndex = 5
        Me.txtDofukenYoyugakuTokiKasangaku1.TabStop = False
        Me.txtDofukenYoyugakuTokiKasangaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiKasangaku1.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiKasangaku1
        '
        Me.txtKokuzeiYoyugakuTokiKasangaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtKokuzeiYoyugakuTokiKasangaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiKasangaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiKasangaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Location = New System.Drawing.Point(312, 79)
        Me.txtKokuzeiYoyugakuTokiKasangaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Name = "txtKokuzeiYoyugakuTokiKasangaku1"
        Me.txtKokuzeiYoyugakuTokiKasangaku1.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku1.TabIndex = 3
        Me.txtKokuzeiYoyugakuTokiKasangaku1.TabStop = False
        Me.txtKokuzeiYoyugakuTokiKasangaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiKasangaku1.Value = Nothing
        '
        'txtJigyoNendoTo1
        '
        Me.txtJigyoNendoTo1.ButtonWidth = 11
        Me.txtJigyoNendoTo1.CmbEraWidth = 22
        Me.txtJigyoNendoTo1.CmbNumWidth = 21
        Me.txtJigyoNendoTo1.Day = 0
        Me.txtJigyoNendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Era = "令和"
        Me.txtJigyoNendoTo1.EraNumber = 5
        Me.txtJigyoNendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.EraSetting = True
        Me.txtJigyoNendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo1.Location = New System.Drawing.Point(4, 130)
        Me.txtJigyoNendoTo1.Month = 0
        Me.txtJigyoNendoTo1.Name = "txtJigyoNendoTo1"
        Me.txtJigyoNendoTo1.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo1.TabIndex = 1
        Me.txtJigyoNendoTo1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Year = 0
        '
        'txtJigyoNendoFrom1
        '
        Me.txtJigyoNendoFrom1.ButtonWidth = 11
        Me.txtJigyoNendoFrom1.CmbEraWidth = 22
        Me.txtJigyoNendoFrom1.CmbNumWidth = 21
        Me.txtJigyoNendoFrom1.Day = 0
        Me.txtJigyoNendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Era = "令和"
        Me.txtJigyoNendoFrom1.EraNumber = 5
        Me.txtJigyoNendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.EraSetting = True
        Me.txtJigyoNendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom1.Location = New System.Drawing.Point(4, 91)
        Me.txtJigyoNendoFrom1.Month = 0
        Me.txtJigyoNendoFrom1.Name = "txtJigyoNendoFrom1"
        Me.txtJigyoNendoFrom1.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom1.TabIndex = 0
        Me.txtJigyoNendoFrom1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Year = 0
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftAndRight
        Me.JalnorexLine16.Location = New System.Drawing.Point(123, 0)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 964)
        Me.JalnorexLine16.TabIndex = 1306
        Me.JalnorexLine16.TabStop = False
        '
        'YenUnitLabel8
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.YenUnitLabel8.Appearance = Appearance69
        Me.YenUnitLabel8.AutoSize = True
        Me.YenUnitLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel8.Location = New System.Drawing.Point(803, 182)
        Me.YenUnitLabel8.Name = "YenUnitLabel8"
        Me.YenUnitLabel8.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel8.TabIndex = 1308
        Me.YenUnitLabel8.Text = "円"
        '
        'YenUnitLabel7
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.YenUnitLabel7.Appearance = Appearance70
        Me.YenUnitLabel7.AutoSize = True
        Me.YenUnitLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel7.Location = New System.Drawing.Point(496, 182)
        Me.YenUnitLabel7.Name = "YenUnitLabel7"
        Me.YenUnitLabel7.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel7.TabIndex = 1307
        Me.YenUnitLabel7.Text = "円"
        '
        'YenUnitLabel6
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.YenUnitLabel6.Appearance = Appearance72
        Me.YenUnitLabel6.AutoSize = True
        Me.YenUnitLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel6.Location = New System.Drawing.Point(700, 65)
        Me.YenUnitLabel6.Name = "YenUnitLabel6"
        Me.YenUnitLabel6.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel6.TabIndex = 1305
        Me.YenUnitLabel6.Text = "円"
        '
        'txtKojoGendogakuOverZenkikurikoshigaku1
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.External
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Location = New System.Drawing.Point(518, 151)
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Name = "txtKojoGendogakuOverZenkikurikoshigaku1"
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.TabIndex = 8
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku1.Value = Nothing
        '
        'YenUnitLabel5
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.YenUnitLabel5.Appearance = Appearance71
        Me.YenUnitLabel5.AutoSize = True
        Me.YenUnitLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel5.Location = New System.Drawing.Point(599, 65)
        Me.YenUnitLabel5.Name = "YenUnitLabel5"
        Me.YenUnitLabel5.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel5.TabIndex = 1302
        Me.YenUnitLabel5.Text = "円"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopAndBottom
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 180)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine37.TabIndex = 1300
        Me.JalnorexLine37.TabStop = False
        '
        'txtShichosonYoyugakuZenkikurikoshigaku1
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue

    End Sub

End Class
