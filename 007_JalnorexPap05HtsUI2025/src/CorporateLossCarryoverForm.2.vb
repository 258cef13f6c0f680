Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtHojinTokizeiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTokizeiKojoKanogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokizeiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokizeiKojoKanogaku.TabIndex = 9
        Me.txtHojinTokizeiKojoKanogaku.TabStop = False
        Me.txtHojinTokizeiKojoKanogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokizeiKojoKanogaku.Value = Nothing
        '
        'txtYokuki2YokukiKurikoshigakuSoto
        '
        Me.txtYokuki2YokukiKurikoshigakuSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki2YokukiKurikoshigakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuki2YokukiKurikoshigakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtYokuki2YokukiKurikoshigakuSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokuki2YokukiKurikoshigakuSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuki2YokukiKurikoshigakuSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokuki2YokukiKurikoshigakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2YokukiKurikoshigakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki2YokukiKurikoshigakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2YokukiKurikoshigakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokuki2YokukiKurikoshigakuSoto.Location = New System.Drawing.Point(668, 1048)
        Me.txtYokuki2YokukiKurikoshigakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuki2YokukiKurikoshigakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuki2YokukiKurikoshigakuSoto.Name = "txtYokuki2YokukiKurikoshigakuSoto"
        Me.txtYokuki2YokukiKurikoshigakuSoto.ReadOnly = True
        Me.txtYokuki2YokukiKurikoshigakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokuki2YokukiKurikoshigakuSoto.Size = New System.Drawing.Size(112, 20)
        Me.txtYokuki2YokukiKurikoshigakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuki2YokukiKurikoshigakuSoto.TabIndex = 26
        Me.txtYokuki2YokukiKurikoshigakuSoto.TabStop = False
        Me.txtYokuki2YokukiKurikoshigakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokuki2YokukiKurikoshigakuSoto.Value = Nothing
        '
        'txtYokukiTokiYokukiKurikoshigakuSoto
        '
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Location = New System.Drawing.Point(668, 1168)
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Name = "txtYokukiTokiYokukiKurikoshigakuSoto"
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.ReadOnly = True
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.TabIndex = 33
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.TabStop = False
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtYokukiTokiYokukiKurikoshigakuSoto.Value = Nothing
        '
        'lblYokukiSubTotalTokiKojoKanogaku
        '
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblYokukiSubTotalTokiKojoKanogaku.Appearance = Appearance193
        Me.lblYokukiSubTotalTokiKojoKanogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiSubTotalTokiKojoKanogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiSubTotalTokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiSubTotalTokiKojoKanogaku.Location = New System.Drawing.Point(420, 1108)
        Me.lblYokukiSubTotalTokiKojoKanogaku.Name = "lblYokukiSubTotalTokiKojoKanogaku"
        Me.lblYokukiSubTotalTokiKojoKanogaku.Size = New System.Drawing.Size(32, 14)
        Me.lblYokukiSubTotalTokiKojoKanogaku.TabIndex = 0
        Me.lblYokukiSubTotalTokiKojoKanogaku.Text = "(23)"
        '
        'lblSoto3
        '
        Appearance194.TextHAlignAsString = "Center"
        Appearance194.TextVAlignAsString = "Middle"
        Me.lblSoto3.Appearance = Appearance194
        Me.lblSoto3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSoto3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto3.Location = New System.Drawing.Point(624, 1168)
        Me.lblSoto3.Name = "lblSoto3"
        Me.lblSoto3.Size = New System.Drawing.Size(16, 14)
        Me.lblSoto3.TabIndex = 0
        Me.lblSoto3.Text = "外"
        '
        'lblSoto2
        '
        Appearance195.TextHAlignAsString = "Center"
        Appearance195.TextVAlignAsString = "Middle"
        Me.lblSoto2.Appearance = Appearance195
        Me.lblSoto2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSoto2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSoto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto2.Location = New System.Drawing.Point(624, 1048)
        Me.lblSoto2.Name = "lblSoto2"
        Me.lblSoto2.Size = New System.Drawing.Size(16, 14)
        Me.lblSoto2.TabIndex = 0
        Me.lblSoto2.Text = "外"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine35.Location = New System.Drawing.Point(1, 1308)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine35.TabIndex = 0
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1280)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine34.TabIndex = 286
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine33.Location = New System.Drawing.Point(1, 1220)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine33.TabIndex = 285
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 1160)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine7.TabIndex = 284
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine5.Location = New System.Drawing.Point(1, 1100)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine5.TabIndex = 283
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine3.Location = New System.Drawing.Point(1, 1040)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine3.TabIndex = 282
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine32.Location = New System.Drawing.Point(192, 956)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(632, 1)
        Me.JalnorexLine32.TabIndex = 281
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 980)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine31.TabIndex = 280
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine30.Location = New System.Drawing.Point(616, 920)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine30.TabIndex = 279
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine29.Location = New System.Drawing.Point(192, 920)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine29.TabIndex = 278
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine28.Location = New System.Drawing.Point(423, 786)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(401, 1)
        Me.JalnorexLine28.TabIndex = 277
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine27.Location = New System.Drawing.Point(451, 699)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine27.TabIndex = 276
        Me.JalnorexLine27.TabStop = False
        '
        'lblHojinZenkiSpecialKojogakuNo
        '
        Appearance196.TextHAlignAsString = "Center"
        Appearance196.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiSpecialKojogakuNo.Appearance = Appearance196
        Me.lblHojinZenkiSpecialKojogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiSpecialKojogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiSpecialKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiSpecialKojogakuNo.Location = New System.Drawing.Point(670, 701)
        Me.lblHojinZenkiSpecialKojogakuNo.Name = "lblHojinZenkiSpecialKojogakuNo"
        Me.lblHojinZenkiSpecialKojogakuNo.Size = New System.Drawing.Size(20, 84)
        Me.lblHojinZenkiSpecialKojogakuNo.TabIndex = 275
        Me.lblHojinZenkiSpecialKojogakuNo.Text = "25"
        '
        'lblHojinZenkiZeiChokaKoseigakuNo
        '
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiZeiChokaKoseigakuNo.Appearance = Appearance197
        Me.lblHojinZenkiZeiChokaKoseigakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiZeiChokaKoseigakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiZeiChokaKoseigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiZeiChokaKoseigakuNo.Location = New System.Drawing.Point(670, 614)
        Me.lblHojinZenkiZeiChokaKoseigakuNo.Name = "lblHojinZenkiZeiChokaKoseigakuNo"
        Me.lblHojinZenkiZeiChokaKoseigakuNo.Size = New System.Drawing.Size(20, 84)
        Me.lblHojinZenkiZeiChokaKoseigakuNo.TabIndex = 274
        Me.lblHojinZenkiZeiChokaKoseigakuNo.Text = "24"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine26.Location = New System.Drawing.Point(451, 612)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine26.TabIndex = 273
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine23.Location = New System.Drawing.Point(451, 525)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine23.TabIndex = 272
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 892)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine21.TabIndex = 271
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine20.Location = New System.Drawing.Point(28, 839)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine20.TabIndex = 270
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine19.Location = New System.Drawing.Point(28, 786)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine19.TabIndex = 269
        Me.JalnorexLine19.TabStop = False
        '
        'lblHojinTokiZeiChokaKoseigakuNo
        '
        Appearance198.TextHAlignAsString = "Center"
        Appearance198.TextVAlignAsString = "Middle"
        Me.lblHojinTokiZeiChokaKoseigakuNo.Appearance = Appearance198
        Me.lblHojinTokiZeiChokaKoseigakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiZeiChokaKoseigakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiZeiChokaKoseigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiZeiChokaKoseigakuNo.Location = New System.Drawing.Point(273, 788)
        Me.lblHojinTokiZeiChokaKoseigakuNo.Name = "lblHojinTokiZeiChokaKoseigakuNo"
        Me.lblHojinTokiZeiChokaKoseigakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblHojinTokiZeiChokaKoseigakuNo.TabIndex = 268
        Me.lblHojinTokiZeiChokaKoseigakuNo.Text = "19"
        '
        'lblHojinTokizeiKojoKanogakuNo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblHojinTokizeiKojoKanogakuNo.Appearance = Appearance44
        Me.lblHojinTokizeiKojoKanogakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokizeiKojoKanogakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokizeiKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogakuNo.Location = New System.Drawing.Point(273, 735)
        Me.lblHojinTokizeiKojoKanogakuNo.Name = "lblHojinTokizeiKojoKanogakuNo"
        Me.lblHojinTokizeiKojoKanogakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblHojinTokizeiKojoKanogakuNo.TabIndex = 267
        Me.lblHojinTokizeiKojoKanogakuNo.Text = "18"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine18.Location = New System.Drawing.Point(28, 733)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine18.TabIndex = 266
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine17.Location = New System.Drawing.Point(28, 698)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine17.TabIndex = 265
        Me.JalnorexLine17.TabStop = False
        '
        'lblYen2
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance171
        Me.lblYen2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(804, 359)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(14, 14)
        Me.lblYen2.TabIndex = 264
        Me.lblYen2.Text = "円"
        '
        'lblYen1
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance172
        Me.lblYen1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(403, 359)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(14, 14)
        Me.lblYen1.TabIndex = 263
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine16.Location = New System.Drawing.Point(28, 354)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 538)
        Me.JalnorexLine16.TabIndex = 262
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine15.Location = New System.Drawing.Point(667, 354)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 538)
        Me.JalnorexLine15.TabIndex = 261
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine14.Location = New System.Drawing.Point(451, 354)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 432)
        Me.JalnorexLine14.TabIndex = 260
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine12.Location = New System.Drawing.Point(294, 354)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 538)
        Me.JalnorexLine12.TabIndex = 258
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine10.Location = New System.Drawing.Point(691, 354)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 538)
        Me.JalnorexLine10.TabIndex = 257
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_細
        Me.JalnorexLine8.Location = New System.Drawing.Point(423, 354)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 538)
        Me.JalnorexLine8.TabIndex = 256
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 354)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine4.TabIndex = 255
        Me.JalnorexLine4.TabStop = False
        '
        'txtYokuki2JigyoNendoTo
        '
        Me.txtYokuki2JigyoNendoTo.ButtonWidth = 21
        Me.txtYokuki2JigyoNendoTo.CmbEraWidth = 21
        Me.txtYokuki2JigyoNendoTo.Day = 0
        Me.txtYokuki2JigyoNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtYokuki2JigyoNendoTo.Era = "令和"
        Me.txtYokuki2JigyoNendoTo.EraNumber = 5
        Me.txtYokuki2JigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtYokuki2JigyoNendoTo.EraSetting = True
        Me.txtYokuki2JigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2JigyoNendoTo.Location = New System.Drawing.Point(8, 1075)
        Me.txtYokuki2JigyoNendoTo.Month = 0
        Me.txtYokuki2JigyoNendoTo.Name = "txtYokuki2JigyoNendoTo"
        Me.txtYokuki2JigyoNendoTo.Size = New System.Drawing.Size(176, 23)
        Me.txtYokuki2JigyoNendoTo.TabIndex = 23
        Me.txtYokuki2JigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtYokuki2JigyoNendoTo.Year = 0
        '
        'txtYokuki2JigyoNendoFrom
        '
        Me.txtYokuki2JigyoNendoFrom.ButtonWidth = 21
        Me.txtYokuki2JigyoNendoFrom.CmbEraWidth = 21
        Me.txtYokuki2JigyoNendoFrom.Day = 0
        Me.txtYokuki2JigyoNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtYokuki2JigyoNendoFrom.Era = "令和"
        Me.txtYokuki2JigyoNendoFrom.EraNumber = 5
        Me.txtYokuki2JigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtYokuki2JigyoNendoFrom.EraSetting = True
        Me.txtYokuki2JigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki2JigyoNendoFrom.Location = New System.Drawing.Point(8, 1048)
        Me.txtYokuki2JigyoNendoFrom.Month = 0
        Me.txtYokuki2JigyoNendoFrom.Name = "txtYokuki2JigyoNendoFrom"
        Me.txtYokuki2JigyoNendoFrom.Size = New System.Drawing.Size(176, 23)
        Me.txtYokuki2JigyoNendoFrom.TabIndex = 22
        Me.txtYokuki2JigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtYokuki2JigyoNendoFrom.Year = 0
        '
        'txtYokuki1JigyoNendoTo
        '
        Me.txtYokuki1JigyoNendoTo.ButtonWidth = 21
        Me.txtYokuki1JigyoNendoTo.CmbEraWidth = 21
        Me.txtYokuki1JigyoNendoTo.Day = 0
        Me.txtYokuki1JigyoNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtYokuki1JigyoNendoTo.Era = "令和"
        Me.txtYokuki1JigyoNendoTo.EraNumber = 5
        Me.txtYokuki1JigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtYokuki1JigyoNendoTo.EraSetting = True
        Me.txtYokuki1JigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki1JigyoNendoTo.Location = New System.Drawing.Point(8, 1015)
        Me.txtYokuki1JigyoNendoTo.Month = 0
        Me.txtYokuki1JigyoNendoTo.Name = "txtYokuki1JigyoNendoTo"
        Me.txtYokuki1JigyoNendoTo.Size = New System.Drawing.Size(176, 23)
        Me.txtYokuki1JigyoNendoTo.TabIndex = 19
        Me.txtYokuki1JigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtYokuki1JigyoNendoTo.Year = 0
        '
        'txtYokuki1JigyoNendoFrom
        '
        Me.txtYokuki1JigyoNendoFrom.ButtonWidth = 21
        Me.txtYokuki1JigyoNendoFrom.CmbEraWidth = 21
        Me.txtYokuki1JigyoNendoFrom.Day = 0
        Me.txtYokuki1JigyoNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtYokuki1JigyoNendoFrom.Era = "令和"
        Me.txtYokuki1JigyoNendoFrom.EraNumber = 5
        Me.txtYokuki1JigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtYokuki1JigyoNendoFrom.EraSetting = True
        Me.txtYokuki1JigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuki1JigyoNendoFrom.Location = New System.Drawing.Point(8, 987)
        Me.txtYokuki1JigyoNendoFrom.Month = 0
        Me.txtYokuki1JigyoNendoFrom.Name = "txtYokuki1JigyoNendoFrom"
        Me.txtYokuki1JigyoNendoFrom.Size = New System.Drawing.Size(176, 23)
        Me.txtYokuki1JigyoNendoFrom.TabIndex = 18
        Me.txtYokuki1JigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtYokuki1JigyoNendoFrom.Year = 0
        '
        'txtHojinTokiShotokuHojinzeigaku
        '
        Me.txtHojinTokiShotokuHojinzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinTokiShotokuHojinzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiShotokuHojinzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtHojinTokiShotokuHojinzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokiShotokuHojinzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiShotokuHojinzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiShotokuHojinzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokiShotokuHojinzeigaku.Location = New System.Drawing.Point(303, 653)
        Me.txtHojinTokiShotokuHojinzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiShotokuHojinzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiShotokuHojinzeigaku.Name = "txtHojinTokiShotokuHojinzeigaku"
        Me.txtHojinTokiShotokuHojinzeigaku.ReadOnly = True
        Me.txtHojinTokiShotokuHojinzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTokiShotokuHojinzeigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiShotokuHojinzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiShotokuHojinzeigaku.TabIndex = 7
        Me.txtHojinTokiShotokuHojinzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiShotokuHojinzeigaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine25.Location = New System.Drawing.Point(28, 627)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine25.TabIndex = 89
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横線_太
        Me.JalnorexLine2.Location = New System.Drawing.Point(180, 607)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine2.TabIndex = 86
        Me.JalnorexLine2.TabStop = False
        '
        'lblHojinTokiKojoLimit3
        '
        Me.lblHojinTokiKojoLimit3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit3.Location = New System.Drawing.Point(187, 595)
        Me.lblHojinTokiKojoLimit3.Name = "lblHojinTokiKojoLimit3"
        Me.lblHojinTokiKojoLimit3.Size = New System.Drawing.Size(12, 15)
        Me.lblHojinTokiKojoLimit3.TabIndex = 85
        Me.lblHojinTokiKojoLimit3.Text = "7"
        '
        'lblHojinTokiKojoLimit4
        '
        Me.lblHojinTokiKojoLimit4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit4.Location = New System.Drawing.Point(181, 610)
        Me.lblHojinTokiKojoLimit4.Name = "lblHojinTokiKojoLimit4"
        Me.lblHojinTokiKojoLimit4.Size = New System.Drawing.Size(28, 15)
        Me.lblHojinTokiKojoLimit4.TabIndex = 87
        Me.lblHojinTokiKojoLimit4.Text = "100"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.二重線_網掛け
        Me.JalnorexLine48.Location = New System.Drawing.Point(192, 1221)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(220, 59)
    End Sub

End Class
