Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsB06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlRight.Controls.Add(Me.JalnorexLine31)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRateJigyoNendo1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine13)
        Me.pnlRight.Controls.Add(Me.linJalnorexLine19)
        Me.pnlRight.Controls.Add(Me.linJalnorexLine18)
        Me.pnlRight.Controls.Add(Me.linJalnorexLine2)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x7)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x6)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x8)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x7)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x3)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate6)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x2)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x6)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate7)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x5)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x4)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate2)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x3)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate5)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x4)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate3)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate4)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigakuNo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku2x4)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku2x3)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku2x2)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine30)
        Me.pnlRight.Controls.Add(Me.JalnorexLine24)
        Me.pnlRight.Controls.Add(Me.JalnorexLine20)
        Me.pnlRight.Controls.Add(Me.lblTokiZeigakuKijungaku)
        Me.pnlRight.Controls.Add(Me.txtSogakuTokiKojoGaku)
        Me.pnlRight.Controls.Add(Me.lblSogakuTokiKojoGaku2)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku2x1)
        Me.pnlRight.Controls.Add(Me.lblSogakuTokiKojoGaku1)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x1)
        Me.pnlRight.Controls.Add(Me.lblSogakuTokiKojoGakuNo)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4x1)
        Me.pnlRight.Controls.Add(Me.txtTokureiKasanRate)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRate1)
        Me.pnlRight.Controls.Add(Me.txtSogakuChokaKoseigaku)
        Me.pnlRight.Controls.Add(Me.txtSogakuKojoKanogaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine10)
        Me.pnlRight.Controls.Add(Me.lblSogakuChokaKoseigaku2)
        Me.pnlRight.Controls.Add(Me.lblSogakuChokaKoseigaku1)
        Me.pnlRight.Controls.Add(Me.txtTokiHojinzeigaku)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigaku1)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigaku2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine15)
        Me.pnlRight.Controls.Add(Me.JalnorexLine7)
        Me.pnlRight.Controls.Add(Me.lblYen5)
        Me.pnlRight.Controls.Add(Me.lblYen4)
        Me.pnlRight.Controls.Add(Me.lblSogakuChokaKoseigakuNo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine34)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogakuNo)
        Me.pnlRight.Controls.Add(Me.lblKenkyuhiTokiZeigakuKijungaku2No)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5No)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver4No)
        Me.pnlRight.Controls.Add(Me.lblTokureiKasanRateNo)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogaku3)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogaku2)
        Me.pnlRight.Controls.Add(Me.lblSogakuKojoKanogaku1)
        Me.pnlRight.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver5x5)
        Me.pnlRight.Location = New System.Drawing.Point(418, 67)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(418, 1166)
        Me.pnlRight.TabIndex = 2
        '
        'txtKenkyuhiTokiZeigakuKijungaku2
        '
        Me.txtKenkyuhiTokiZeigakuKijungaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiTokiZeigakuKijungaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKenkyuhiTokiZeigakuKijungaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKenkyuhiTokiZeigakuKijungaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiTokiZeigakuKijungaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKenkyuhiTokiZeigakuKijungaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiTokiZeigakuKijungaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Location = New System.Drawing.Point(283, 672)
        Me.txtKenkyuhiTokiZeigakuKijungaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKenkyuhiTokiZeigakuKijungaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Name = "txtKenkyuhiTokiZeigakuKijungaku2"
        Me.txtKenkyuhiTokiZeigakuKijungaku2.ReadOnly = True
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Size = New System.Drawing.Size(130, 20)
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiTokiZeigakuKijungaku2.TabIndex = 2348
        Me.txtKenkyuhiTokiZeigakuKijungaku2.TabStop = False
        Me.txtKenkyuhiTokiZeigakuKijungaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKenkyuhiTokiZeigakuKijungaku2.Value = Nothing
        '
        'txtZogenShikenKenkyuhiRateOver5
        '
        Me.txtZogenShikenKenkyuhiRateOver5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhiRateOver5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZogenShikenKenkyuhiRateOver5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhiRateOver5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhiRateOver5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhiRateOver5.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver5.Location = New System.Drawing.Point(320, 370)
        Me.txtZogenShikenKenkyuhiRateOver5.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZogenShikenKenkyuhiRateOver5.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZogenShikenKenkyuhiRateOver5.Name = "txtZogenShikenKenkyuhiRateOver5"
        Me.txtZogenShikenKenkyuhiRateOver5.ReadOnly = True
        Me.txtZogenShikenKenkyuhiRateOver5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhiRateOver5.Size = New System.Drawing.Size(60, 20)
        Me.txtZogenShikenKenkyuhiRateOver5.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver5.TabIndex = 2347
        Me.txtZogenShikenKenkyuhiRateOver5.TabStop = False
        Me.txtZogenShikenKenkyuhiRateOver5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZogenShikenKenkyuhiRateOver5.Value = Nothing
        '
        'txtZogenShikenKenkyuhiRateOver4
        '
        Me.txtZogenShikenKenkyuhiRateOver4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhiRateOver4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZogenShikenKenkyuhiRateOver4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhiRateOver4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhiRateOver4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhiRateOver4.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver4.Location = New System.Drawing.Point(320, 208)
        Me.txtZogenShikenKenkyuhiRateOver4.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZogenShikenKenkyuhiRateOver4.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZogenShikenKenkyuhiRateOver4.Name = "txtZogenShikenKenkyuhiRateOver4"
        Me.txtZogenShikenKenkyuhiRateOver4.ReadOnly = True
        Me.txtZogenShikenKenkyuhiRateOver4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhiRateOver4.Size = New System.Drawing.Size(60, 20)
        Me.txtZogenShikenKenkyuhiRateOver4.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver4.TabIndex = 2346
        Me.txtZogenShikenKenkyuhiRateOver4.TabStop = False
        Me.txtZogenShikenKenkyuhiRateOver4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZogenShikenKenkyuhiRateOver4.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(251, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 1392)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        Me.JalnorexLine26.Text = "　　　　　"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(46, 143)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine22.TabIndex = 2290
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 1027)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine31.TabIndex = 2157
        Me.JalnorexLine31.TabStop = False
        '
        'lblTokureiKasanRateJigyoNendo1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRateJigyoNendo1.Appearance = Appearance1
        Me.lblTokureiKasanRateJigyoNendo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKasanRateJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRateJigyoNendo1.Location = New System.Drawing.Point(26, 145)
        Me.lblTokureiKasanRateJigyoNendo1.Name = "lblTokureiKasanRateJigyoNendo1"
        Me.lblTokureiKasanRateJigyoNendo1.Size = New System.Drawing.Size(20, 469)
        Me.lblTokureiKasanRateJigyoNendo1.TabIndex = 2291
        Me.lblTokureiKasanRateJigyoNendo1.Text = "令和８年３月31日以前に開始する事業年度の場合"
        Me.lblTokureiKasanRateJigyoNendo1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(44, 293)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine13.TabIndex = 2344
        Me.JalnorexLine13.TabStop = False
        '
        'linJalnorexLine19
        '
        Me.linJalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linJalnorexLine19.Location = New System.Drawing.Point(127, 377)
        Me.linJalnorexLine19.Name = "linJalnorexLine19"
        Me.linJalnorexLine19.Size = New System.Drawing.Size(32, 1)
        Me.linJalnorexLine19.TabIndex = 2335
        Me.linJalnorexLine19.TabStop = False
        '
        'linJalnorexLine18
        '
        Me.linJalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linJalnorexLine18.Location = New System.Drawing.Point(127, 209)
        Me.linJalnorexLine18.Name = "linJalnorexLine18"
        Me.linJalnorexLine18.Size = New System.Drawing.Size(32, 1)
        Me.linJalnorexLine18.TabIndex = 2335
        Me.linJalnorexLine18.TabStop = False
        '
        'linJalnorexLine2
        '
        Me.linJalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linJalnorexLine2.Location = New System.Drawing.Point(134, 528)
        Me.linJalnorexLine2.Name = "linJalnorexLine2"
        Me.linJalnorexLine2.Size = New System.Drawing.Size(32, 1)
        Me.linJalnorexLine2.TabIndex = 2335
        Me.linJalnorexLine2.TabStop = False
        '
        'lblZogenShikenKenkyuhiRateOver5x7
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver5x7.Appearance = Appearance2
        Me.lblZogenShikenKenkyuhiRateOver5x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateOver5x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver5x7.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver5x7.Location = New System.Drawing.Point(59, 396)
        Me.lblZogenShikenKenkyuhiRateOver5x7.Name = "lblZogenShikenKenkyuhiRateOver5x7"
        Me.lblZogenShikenKenkyuhiRateOver5x7.Size = New System.Drawing.Size(179, 20)
        Me.lblZogenShikenKenkyuhiRateOver5x7.TabIndex = 2339
        Me.lblZogenShikenKenkyuhiRateOver5x7.Text = "(小数点以下3位未満切捨て)"
        '
        'lblZogenShikenKenkyuhiRateOver4x6
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver4x6.Appearance = Appearance3
        Me.lblZogenShikenKenkyuhiRateOver4x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateOver4x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver4x6.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver4x6.Location = New System.Drawing.Point(59, 228)
        Me.lblZogenShikenKenkyuhiRateOver4x6.Name = "lblZogenShikenKenkyuhiRateOver4x6"
        Me.lblZogenShikenKenkyuhiRateOver4x6.Size = New System.Drawing.Size(179, 20)
        Me.lblZogenShikenKenkyuhiRateOver4x6.TabIndex = 2339
        Me.lblZogenShikenKenkyuhiRateOver4x6.Text = "(小数点以下3位未満切捨て)"
        '
        'lblZogenShikenKenkyuhiRateOver5x8
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver5x8.Appearance = Appearance4
        Me.lblZogenShikenKenkyuhiRateOver5x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateOver5x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver5x8.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver5x8.Location = New System.Drawing.Point(59, 415)
        Me.lblZogenShikenKenkyuhiRateOver5x8.Name = "lblZogenShikenKenkyuhiRateOver5x8"
        Me.lblZogenShikenKenkyuhiRateOver5x8.Size = New System.Drawing.Size(182, 18)
        Me.lblZogenShikenKenkyuhiRateOver5x8.TabIndex = 2338
        Me.lblZogenShikenKenkyuhiRateOver5x8.Text = "(マイナス0.05未満の場合はマイナス0.05)"
        '
        'lblZogenShikenKenkyuhiRateOver4x7
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver4x7.Appearance = Appearance5
        Me.lblZogenShikenKenkyuhiRateOver4x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateOver4x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver4x7.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver4x7.Location = New System.Drawing.Point(59, 247)
        Me.lblZogenShikenKenkyuhiRateOver4x7.Name = "lblZogenShikenKenkyuhiRateOver4x7"
        Me.lblZogenShikenKenkyuhiRateOver4x7.Size = New System.Drawing.Size(179, 20)
        Me.lblZogenShikenKenkyuhiRateOver4x7.TabIndex = 2338
        Me.lblZogenShikenKenkyuhiRateOver4x7.Text = "(0.05を超える場合は0.05)"
        '
        'lblZogenShikenKenkyuhiRateOver5x3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver5x3.Appearance = Appearance6
        Me.lblZogenShikenKenkyuhiRateOver5x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver5x3.Location = New System.Drawing.Point(79, 368)
        Me.lblZogenShikenKenkyuhiRateOver5x3.Name = "lblZogenShikenKenkyuhiRateOver5x3"
        Me.lblZogenShikenKenkyuhiRateOver5x3.Size = New System.Drawing.Size(46, 20)
        Me.lblZogenShikenKenkyuhiRateOver5x3.TabIndex = 2337
        Me.lblZogenShikenKenkyuhiRateOver5x3.Text = "((7)＋"
        '
        'lblTokureiKasanRate6
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRate6.Appearance = Appearance7
        Me.lblTokureiKasanRate6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKasanRate6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRate6.JustifyFull = True
        Me.lblTokureiKasanRate6.Location = New System.Drawing.Point(62, 547)
        Me.lblTokureiKasanRate6.Name = "lblTokureiKasanRate6"
        Me.lblTokureiKasanRate6.Size = New System.Drawing.Size(174, 20)
        Me.lblTokureiKasanRate6.TabIndex = 2339
        Me.lblTokureiKasanRate6.Text = "(小数点以下3位未満切捨て)"
        '
        'lblZogenShikenKenkyuhiRateOver4x2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver4x2.Appearance = Appearance8
        Me.lblZogenShikenKenkyuhiRateOver4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver4x2.Location = New System.Drawing.Point(79, 200)
        Me.lblZogenShikenKenkyuhiRateOver4x2.Name = "lblZogenShikenKenkyuhiRateOver4x2"
        Me.lblZogenShikenKenkyuhiRateOver4x2.Size = New System.Drawing.Size(46, 20)
        Me.lblZogenShikenKenkyuhiRateOver4x2.TabIndex = 2337
        Me.lblZogenShikenKenkyuhiRateOver4x2.Text = "((7)－"
        '
        'lblZogenShikenKenkyuhiRateOver5x6
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver5x6.Appearance = Appearance9
        Me.lblZogenShikenKenkyuhiRateOver5x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver5x6.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver5x6.Location = New System.Drawing.Point(159, 368)
        Me.lblZogenShikenKenkyuhiRateOver5x6.Name = "lblZogenShikenKenkyuhiRateOver5x6"
        Me.lblZogenShikenKenkyuhiRateOver5x6.Size = New System.Drawing.Size(55, 20)
        Me.lblZogenShikenKenkyuhiRateOver5x6.TabIndex = 2336
        Me.lblZogenShikenKenkyuhiRateOver5x6.Text = ")×0.625"
        '
        'lblTokureiKasanRate7
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRate7.Appearance = Appearance10
        Me.lblTokureiKasanRate7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKasanRate7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRate7.JustifyFull = True
        Me.lblTokureiKasanRate7.Location = New System.Drawing.Point(62, 566)
        Me.lblTokureiKasanRate7.Name = "lblTokureiKasanRate7"
        Me.lblTokureiKasanRate7.Size = New System.Drawing.Size(174, 20)
        Me.lblTokureiKasanRate7.TabIndex = 2338
        Me.lblTokureiKasanRate7.Text = "(0.1を超える場合は0.1)"
        '
        'lblZogenShikenKenkyuhiRateOver4x5
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver4x5.Appearance = Appearance11
        Me.lblZogenShikenKenkyuhiRateOver4x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver4x5.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver4x5.Location = New System.Drawing.Point(159, 200)
        Me.lblZogenShikenKenkyuhiRateOver4x5.Name = "lblZogenShikenKenkyuhiRateOver4x5"
        Me.lblZogenShikenKenkyuhiRateOver4x5.Size = New System.Drawing.Size(55, 20)
        Me.lblZogenShikenKenkyuhiRateOver4x5.TabIndex = 2336
        Me.lblZogenShikenKenkyuhiRateOver4x5.Text = ")×0.625"
        '
        'lblZogenShikenKenkyuhiRateOver5x4
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver5x4.Appearance = Appearance12
        Me.lblZogenShikenKenkyuhiRateOver5x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver5x4.Location = New System.Drawing.Point(126, 361)
        Me.lblZogenShikenKenkyuhiRateOver5x4.Name = "lblZogenShikenKenkyuhiRateOver5x4"
        Me.lblZogenShikenKenkyuhiRateOver5x4.Size = New System.Drawing.Size(35, 14)
        Me.lblZogenShikenKenkyuhiRateOver5x4.TabIndex = 2333
        Me.lblZogenShikenKenkyuhiRateOver5x4.Text = "4"
        '
        'lblTokureiKasanRate2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRate2.Appearance = Appearance13
        Me.lblTokureiKasanRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRate2.Location = New System.Drawing.Point(86, 519)
        Me.lblTokureiKasanRate2.Name = "lblTokureiKasanRate2"
        Me.lblTokureiKasanRate2.Size = New System.Drawing.Size(46, 20)
        Me.lblTokureiKasanRate2.TabIndex = 2337
        Me.lblTokureiKasanRate2.Text = "((9)－"
        '
        'lblZogenShikenKenkyuhiRateOver4x3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver4x3.Appearance = Appearance14
        Me.lblZogenShikenKenkyuhiRateOver4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver4x3.Location = New System.Drawing.Point(126, 193)
        Me.lblZogenShikenKenkyuhiRateOver4x3.Name = "lblZogenShikenKenkyuhiRateOver4x3"
        Me.lblZogenShikenKenkyuhiRateOver4x3.Size = New System.Drawing.Size(35, 14)
        Me.lblZogenShikenKenkyuhiRateOver4x3.TabIndex = 2333
        Me.lblZogenShikenKenkyuhiRateOver4x3.Text = "4"
        '
        'lblTokureiKasanRate5
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRate5.Appearance = Appearance15
        Me.lblTokureiKasanRate5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRate5.JustifyFull = True
        Me.lblTokureiKasanRate5.Location = New System.Drawing.Point(166, 519)
        Me.lblTokureiKasanRate5.Name = "lblTokureiKasanRate5"
        Me.lblTokureiKasanRate5.Size = New System.Drawing.Size(45, 20)
        Me.lblTokureiKasanRate5.TabIndex = 2336
        Me.lblTokureiKasanRate5.Text = ")×2"
        '
        'lblZogenShikenKenkyuhiRateOver4x4
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver4x4.Appearance = Appearance16
        Me.lblZogenShikenKenkyuhiRateOver4x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver4x4.Location = New System.Drawing.Point(127, 213)
        Me.lblZogenShikenKenkyuhiRateOver4x4.Name = "lblZogenShikenKenkyuhiRateOver4x4"
        Me.lblZogenShikenKenkyuhiRateOver4x4.Size = New System.Drawing.Size(35, 14)
        Me.lblZogenShikenKenkyuhiRateOver4x4.TabIndex = 2334
        Me.lblZogenShikenKenkyuhiRateOver4x4.Text = "100"
        '
        'lblTokureiKasanRate3
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRate3.Appearance = Appearance17
        Me.lblTokureiKasanRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRate3.Location = New System.Drawing.Point(133, 512)
        Me.lblTokureiKasanRate3.Name = "lblTokureiKasanRate3"
        Me.lblTokureiKasanRate3.Size = New System.Drawing.Size(35, 14)
        Me.lblTokureiKasanRate3.TabIndex = 2333
        Me.lblTokureiKasanRate3.Text = "10"
        '
        'lblTokureiKasanRate4
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRate4.Appearance = Appearance18
        Me.lblTokureiKasanRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRate4.Location = New System.Drawing.Point(134, 532)
        Me.lblTokureiKasanRate4.Name = "lblTokureiKasanRate4"
        Me.lblTokureiKasanRate4.Size = New System.Drawing.Size(35, 14)
        Me.lblTokureiKasanRate4.TabIndex = 2334
        Me.lblTokureiKasanRate4.Text = "100"
        '
        'lblTokiHojinzeigakuNo
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblTokiHojinzeigakuNo.Appearance = Appearance19
        Me.lblTokiHojinzeigakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiHojinzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigakuNo.Location = New System.Drawing.Point(252, 1)
        Me.lblTokiHojinzeigakuNo.Name = "lblTokiHojinzeigakuNo"
        Me.lblTokiHojinzeigakuNo.Size = New System.Drawing.Size(22, 141)
        Me.lblTokiHojinzeigakuNo.TabIndex = 2326
        Me.lblTokiHojinzeigakuNo.Text = "16"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(44, 463)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine32.TabIndex = 2304
        Me.JalnorexLine32.TabStop = False
        '
        'lblKenkyuhiTokiZeigakuKijungaku2x4
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.Appearance = Appearance20
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.Location = New System.Drawing.Point(29, 704)
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.Name = "lblKenkyuhiTokiZeigakuKijungaku2x4"
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.Size = New System.Drawing.Size(216, 20)
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.TabIndex = 2293
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4.Text = "割合)又は(18)))"
        '
        'lblKenkyuhiTokiZeigakuKijungaku2x3
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKenkyuhiTokiZeigakuKijungaku2x3.Appearance = Appearance21
        Me.lblKenkyuhiTokiZeigakuKijungaku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKenkyuhiTokiZeigakuKijungaku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKenkyuhiTokiZeigakuKijungaku2x3.JustifyFull = True
        Me.lblKenkyuhiTokiZeigakuKijungaku2x3.Location = New System.Drawing.Point(29, 686)
    End Sub

End Class
End Namespace
