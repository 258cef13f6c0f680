Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShichosonYoyugakuZenkikurikoshigaku1
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Alternate]
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Location = New System.Drawing.Point(208, 151)
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Name = "txtShichosonYoyugakuZenkikurikoshigaku1"
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.TabIndex = 6
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShichosonYoyugakuZenkikurikoshigaku1.Value = Nothing
        '
        'lblShichoson1
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblShichoson1.Appearance = Appearance28
        Me.lblShichoson1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson1.JustifyFull = True
        Me.lblShichoson1.Location = New System.Drawing.Point(126, 152)
        Me.lblShichoson1.Name = "lblShichoson1"
        Me.lblShichoson1.Size = New System.Drawing.Size(74, 16)
        Me.lblShichoson1.TabIndex = 1299
        Me.lblShichoson1.Text = "市町村民税"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine24.Location = New System.Drawing.Point(123, 141)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine24.TabIndex = 1296
        Me.JalnorexLine24.TabStop = False
        '
        'txtDofukenYoyugakuZenkikurikoshigaku1
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Alternate]
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Location = New System.Drawing.Point(208, 113)
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Name = "txtDofukenYoyugakuZenkikurikoshigaku1"
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.TabIndex = 4
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtDofukenYoyugakuZenkikurikoshigaku1.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine36.Location = New System.Drawing.Point(123, 102)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine36.TabIndex = 1295
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine38.Location = New System.Drawing.Point(411, 24)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 940)
        Me.JalnorexLine38.TabIndex = 1274
        Me.JalnorexLine38.TabStop = False
        '
        'YenUnitLabel4
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.YenUnitLabel4.Appearance = Appearance25
        Me.YenUnitLabel4.AutoSize = True
        Me.YenUnitLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel4.Location = New System.Drawing.Point(394, 65)
        Me.YenUnitLabel4.Name = "lblYen4"
        Me.YenUnitLabel4.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel4.TabIndex = 1294
        Me.YenUnitLabel4.Text = "円"
        '
        'YenUnitLabel3
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.YenUnitLabel3.Appearance = Appearance26
        Me.YenUnitLabel3.AutoSize = True
        Me.YenUnitLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel3.Location = New System.Drawing.Point(288, 65)
        Me.YenUnitLabel3.Name = "lblYen3"
        Me.YenUnitLabel3.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel3.TabIndex = 1293
        Me.YenUnitLabel3.Text = "円"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine39.Location = New System.Drawing.Point(514, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 964)
        Me.JalnorexLine39.TabIndex = 1273
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine40.Location = New System.Drawing.Point(616, 24)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 940)
        Me.JalnorexLine40.TabIndex = 1272
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(718, 24)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 940)
        Me.JalnorexLine41.TabIndex = 1271
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine42.TabIndex = 1286
        Me.JalnorexLine42.TabStop = False
        '
        'lblKojoGendogakuOverYokukiKurikoshigaku
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.Appearance = Appearance27
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.JustifyFull = True
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.Location = New System.Drawing.Point(726, 37)
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.Name = "lblKojoGendogakuOverYokukiKurikoshigaku"
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.Size = New System.Drawing.Size(93, 16)
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.TabIndex = 1284
        Me.lblKojoGendogakuOverYokukiKurikoshigaku.Text = "翌期繰越額"
        '
        'lblKojoGendogakuOverTokiMinashigaku1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOverTokiMinashigaku1.Appearance = Appearance17
        Me.lblKojoGendogakuOverTokiMinashigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuOverTokiMinashigaku1.JustifyFull = True
        Me.lblKojoGendogakuOverTokiMinashigaku1.Location = New System.Drawing.Point(621, 27)
        Me.lblKojoGendogakuOverTokiMinashigaku1.Name = "lblKojoGendogakuOverTokiMinashigaku1"
        Me.lblKojoGendogakuOverTokiMinashigaku1.Size = New System.Drawing.Size(93, 16)
        Me.lblKojoGendogakuOverTokiMinashigaku1.TabIndex = 1283
        Me.lblKojoGendogakuOverTokiMinashigaku1.Text = "当期分と"
        '
        'lblKojoGendogakuOverZenkikurikoshigaku2
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.Appearance = Appearance18
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.JustifyFull = True
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.Location = New System.Drawing.Point(518, 43)
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.Name = "lblKojoGendogakuOverZenkikurikoshigaku2"
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.Size = New System.Drawing.Size(93, 16)
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.TabIndex = 1282
        Me.lblKojoGendogakuOverZenkikurikoshigaku2.Text = "繰越額"
        '
        'lblKojoGendogakuOverZenkikurikoshigaku1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.Appearance = Appearance19
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.JustifyFull = True
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.Location = New System.Drawing.Point(518, 27)
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.Name = "lblKojoGendogakuOverZenkikurikoshigaku1"
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.Size = New System.Drawing.Size(93, 16)
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.TabIndex = 1281
        Me.lblKojoGendogakuOverZenkikurikoshigaku1.Text = "前期からの"
        '
        'lblYoyugakuYokukiKurikoshigaku
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYoyugakuYokukiKurikoshigaku.Appearance = Appearance20
        Me.lblYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoyugakuYokukiKurikoshigaku.JustifyFull = True
        Me.lblYoyugakuYokukiKurikoshigaku.JustifyPaddingLeft = 1
        Me.lblYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 37)
        Me.lblYoyugakuYokukiKurikoshigaku.Name = "lblYoyugakuYokukiKurikoshigaku"
        Me.lblYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(93, 16)
        Me.lblYoyugakuYokukiKurikoshigaku.TabIndex = 1279
        Me.lblYoyugakuYokukiKurikoshigaku.Text = "翌期繰越額"
        '
        'lblYoyugakuTokiKasangaku
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblYoyugakuTokiKasangaku.Appearance = Appearance21
        Me.lblYoyugakuTokiKasangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoyugakuTokiKasangaku.JustifyFull = True
        Me.lblYoyugakuTokiKasangaku.Location = New System.Drawing.Point(312, 37)
        Me.lblYoyugakuTokiKasangaku.Name = "lblYoyugakuTokiKasangaku"
        Me.lblYoyugakuTokiKasangaku.Size = New System.Drawing.Size(93, 16)
        Me.lblYoyugakuTokiKasangaku.TabIndex = 1278
        Me.lblYoyugakuTokiKasangaku.Text = "当期加算額"
        '
        'lblKojoGendoOver
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKojoGendoOver.Appearance = Appearance22
        Me.lblKojoGendoOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoOver.JustifyFull = True
        Me.lblKojoGendoOver.JustifyPaddingLeft = 1
        Me.lblKojoGendoOver.Location = New System.Drawing.Point(536, 5)
        Me.lblKojoGendoOver.Name = "lblKojoGendoOver"
        Me.lblKojoGendoOver.Size = New System.Drawing.Size(260, 16)
        Me.lblKojoGendoOver.TabIndex = 1277
        Me.lblKojoGendoOver.Text = "控除限度額を超える外国税額"
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku1
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Alternate]
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Location = New System.Drawing.Point(208, 79)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku1"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.TabIndex = 2
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku1.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine44.Location = New System.Drawing.Point(307, 24)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 940)
        Me.JalnorexLine44.TabIndex = 1275
        Me.JalnorexLine44.TabStop = False
        '
        'lblDofuken1
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblDofuken1.Appearance = Appearance23
        Me.lblDofuken1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken1.JustifyFull = True
        Me.lblDofuken1.Location = New System.Drawing.Point(126, 114)
        Me.lblDofuken1.Name = "lblDofuken1"
        Me.lblDofuken1.Size = New System.Drawing.Size(74, 16)
        Me.lblDofuken1.TabIndex = 1270
        Me.lblDofuken1.Text = "道府県民税"
        '
        'lblYoyugakuZenkikurikoshigaku2
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblYoyugakuZenkikurikoshigaku2.Appearance = Appearance24
        Me.lblYoyugakuZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoyugakuZenkikurikoshigaku2.JustifyFull = True
        Me.lblYoyugakuZenkikurikoshigaku2.Location = New System.Drawing.Point(208, 43)
        Me.lblYoyugakuZenkikurikoshigaku2.Name = "lblYoyugakuZenkikurikoshigaku2"
        Me.lblYoyugakuZenkikurikoshigaku2.Size = New System.Drawing.Size(93, 16)
        Me.lblYoyugakuZenkikurikoshigaku2.TabIndex = 1269
        Me.lblYoyugakuZenkikurikoshigaku2.Text = "繰越額"
        '
        'lblYoyugakuZenkikurikoshigaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblYoyugakuZenkikurikoshigaku1.Appearance = Appearance8
        Me.lblYoyugakuZenkikurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoyugakuZenkikurikoshigaku1.JustifyFull = True
        Me.lblYoyugakuZenkikurikoshigaku1.Location = New System.Drawing.Point(208, 27)
        Me.lblYoyugakuZenkikurikoshigaku1.Name = "lblYoyugakuZenkikurikoshigaku1"
        Me.lblYoyugakuZenkikurikoshigaku1.Size = New System.Drawing.Size(93, 16)
        Me.lblYoyugakuZenkikurikoshigaku1.TabIndex = 1268
        Me.lblYoyugakuZenkikurikoshigaku1.Text = "前期からの"
        '
        'lblZen3YearKojoYoyugaku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZen3YearKojoYoyugaku.Appearance = Appearance9
        Me.lblZen3YearKojoYoyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3YearKojoYoyugaku.JustifyFull = True
        Me.lblZen3YearKojoYoyugaku.JustifyPaddingLeft = 1
        Me.lblZen3YearKojoYoyugaku.Location = New System.Drawing.Point(247, 5)
        Me.lblZen3YearKojoYoyugaku.Name = "lblZen3YearKojoYoyugaku"
        Me.lblZen3YearKojoYoyugaku.Size = New System.Drawing.Size(225, 16)
        Me.lblZen3YearKojoYoyugaku.TabIndex = 1267
        Me.lblZen3YearKojoYoyugaku.Text = "控除余裕額"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine45.Location = New System.Drawing.Point(202, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 964)
        Me.JalnorexLine45.TabIndex = 1266
        Me.JalnorexLine45.TabStop = False
        '
        'NationalTaxLabel1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.NationalTaxLabel1.Appearance = Appearance1
        Me.NationalTaxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NationalTaxLabel1.JustifyFull = True
        Me.NationalTaxLabel1.Location = New System.Drawing.Point(126, 75)
        Me.NationalTaxLabel1.Name = "lblKokuzei1"
        Me.NationalTaxLabel1.Size = New System.Drawing.Size(74, 16)
        Me.NationalTaxLabel1.TabIndex = 1264
        Me.NationalTaxLabel1.Text = "国税"
        '
        'lblKubun
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = Appearance2
        Me.lblKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.Location = New System.Drawing.Point(126, 22)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(74, 16)
        Me.lblKubun.TabIndex = 1263
        Me.lblKubun.Text = "区分"
        '
        'lblJigyoNendo3
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo3.Appearance = Appearance3
        Me.lblJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo3.JustifyFull = True
        Me.lblJigyoNendo3.JustifyPaddingLeft = 1
        Me.lblJigyoNendo3.Location = New System.Drawing.Point(7, 42)
        Me.lblJigyoNendo3.Name = "lblJigyoNendo3"
        Me.lblJigyoNendo3.Size = New System.Drawing.Size(113, 16)
        Me.lblJigyoNendo3.TabIndex = 1262
        Me.lblJigyoNendo3.Text = "連結事業年度"
        '
        'lblJigyoNendo2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo2.Appearance = Appearance4
        Me.lblJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo2.JustifyFull = True
        Me.lblJigyoNendo2.JustifyPaddingLeft = 1
        Me.lblJigyoNendo2.Location = New System.Drawing.Point(42, 22)
        Me.lblJigyoNendo2.Name = "lblJigyoNendo2"
        Me.lblJigyoNendo2.Size = New System.Drawing.Size(41, 17)
        Me.lblJigyoNendo2.TabIndex = 1261
        Me.lblJigyoNendo2.Text = "又は"
        '
        'lblJigyoNendo1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo1.Appearance = Appearance5
        Me.lblJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo1.JustifyFull = True
        Me.lblJigyoNendo1.JustifyPaddingLeft = 1
        Me.lblJigyoNendo1.Location = New System.Drawing.Point(7, 5)
        Me.lblJigyoNendo1.Name = "lblJigyoNendo1"
        Me.lblJigyoNendo1.Size = New System.Drawing.Size(113, 16)
        Me.lblJigyoNendo1.TabIndex = 1260
        Me.lblJigyoNendo1.Text = "事業年度"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine47.Location = New System.Drawing.Point(202, 24)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(620, 1)
        Me.JalnorexLine47.TabIndex = 1259
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BoxMiddle
        Me.JalnorexLine48.Location = New System.Drawing.Point(410, 64)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(104, 38)
        Me.JalnorexLine48.TabIndex = 1297
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BoxMiddle
        Me.JalnorexLine49.Location = New System.Drawing.Point(410, 103)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(104, 38)
        Me.JalnorexLine49.TabIndex = 1298
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BoxMiddle
        Me.JalnorexLine50.Location = New System.Drawing.Point(410, 142)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(104, 38)
        Me.JalnorexLine50.TabIndex = 1301
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BoxMiddle
        Me.JalnorexLine51.Location = New System.Drawing.Point(719, 63)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(103, 117)
        Me.JalnorexLine51.TabIndex = 1303
        Me.JalnorexLine51.TabStop = False
        '
    End Sub

End Class
