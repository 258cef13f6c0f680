Partial Public Class frmHtsB06x23
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtHojinTokiTatemonoIgaiGaku
        '
        Me.txtHojinTokiTatemonoIgaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokiTatemonoIgaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiTatemonoIgaiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTokiTatemonoIgaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiTatemonoIgaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiTatemonoIgaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiTatemonoIgaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiTatemonoIgaiGaku.Location = New System.Drawing.Point(303, 470)
        Me.txtHojinTokiTatemonoIgaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiTatemonoIgaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiTatemonoIgaiGaku.Name = "txtHojinTokiTatemonoIgaiGaku"
        Me.txtHojinTokiTatemonoIgaiGaku.ReadOnly = True
        Me.txtHojinTokiTatemonoIgaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinTokiTatemonoIgaiGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiTatemonoIgaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiTatemonoIgaiGaku.TabIndex = 3
        Me.txtHojinTokiTatemonoIgaiGaku.TabStop = False
        Me.txtHojinTokiTatemonoIgaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiTatemonoIgaiGaku.Value = Nothing
        '
        'lblHojinTokiTatemonoIgaiGakuNo
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblHojinTokiTatemonoIgaiGakuNo.Appearance = appearance11
        Me.lblHojinTokiTatemonoIgaiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiTatemonoIgaiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiTatemonoIgaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiTatemonoIgaiGakuNo.Location = New System.Drawing.Point(273, 446)
        Me.lblHojinTokiTatemonoIgaiGakuNo.Name = "lblHojinTokiTatemonoIgaiGakuNo"
        Me.lblHojinTokiTatemonoIgaiGakuNo.Size = New System.Drawing.Size(20, 72)
        Me.lblHojinTokiTatemonoIgaiGakuNo.TabIndex = 1900
        Me.lblHojinTokiTatemonoIgaiGakuNo.Text = "13"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(28, 444)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine39.TabIndex = 1899
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(28, 519)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine36.TabIndex = 1894
        Me.JalnorexLine36.TabStop = False
        '
        'txtHojinTokiTatemonoGaku
        '
        Me.txtHojinTokiTatemonoGaku.BackColor = System.Drawing.Color.White
        Me.txtHojinTokiTatemonoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiTatemonoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinTokiTatemonoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokiTatemonoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHojinTokiTatemonoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokiTatemonoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiTatemonoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiTatemonoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokiTatemonoGaku.Location = New System.Drawing.Point(303, 417)
        Me.txtHojinTokiTatemonoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiTatemonoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiTatemonoGaku.Name = "txtHojinTokiTatemonoGaku"
        Me.txtHojinTokiTatemonoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinTokiTatemonoGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiTatemonoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiTatemonoGaku.TabIndex = 2
        Me.txtHojinTokiTatemonoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiTatemonoGaku.Value = Nothing
        '
        'lblHojinTokiTatemonoGakuNo
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblHojinTokiTatemonoGakuNo.Appearance = appearance27
        Me.lblHojinTokiTatemonoGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiTatemonoGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiTatemonoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiTatemonoGakuNo.Location = New System.Drawing.Point(273, 411)
        Me.lblHojinTokiTatemonoGakuNo.Name = "lblHojinTokiTatemonoGakuNo"
        Me.lblHojinTokiTatemonoGakuNo.Size = New System.Drawing.Size(20, 32)
        Me.lblHojinTokiTatemonoGakuNo.TabIndex = 1895
        Me.lblHojinTokiTatemonoGakuNo.Text = "12"
        '
        'txtHojinZenkiSashihikiKijunzangaku
        '
        Me.txtHojinZenkiSashihikiKijunzangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiSashihikiKijunzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZenkiSashihikiKijunzangaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinZenkiSashihikiKijunzangaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZenkiSashihikiKijunzangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiSashihikiKijunzangaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZenkiSashihikiKijunzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiSashihikiKijunzangaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiSashihikiKijunzangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZenkiSashihikiKijunzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiSashihikiKijunzangaku.Location = New System.Drawing.Point(702, 386)
        Me.txtHojinZenkiSashihikiKijunzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZenkiSashihikiKijunzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZenkiSashihikiKijunzangaku.Name = "txtHojinZenkiSashihikiKijunzangaku"
        Me.txtHojinZenkiSashihikiKijunzangaku.ReadOnly = True
        Me.txtHojinZenkiSashihikiKijunzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinZenkiSashihikiKijunzangaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinZenkiSashihikiKijunzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiSashihikiKijunzangaku.TabIndex = 12
        Me.txtHojinZenkiSashihikiKijunzangaku.TabStop = False
        Me.txtHojinZenkiSashihikiKijunzangaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinZenkiSashihikiKijunzangaku.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(28, 554)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine38.TabIndex = 1890
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(248, 607)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine9.TabIndex = 1883
        Me.JalnorexLine9.TabStop = False
        '
        'lblHojinTokiKojoLimit6
        '
        Me.lblHojinTokiKojoLimit6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit6.Location = New System.Drawing.Point(252, 595)
        Me.lblHojinTokiKojoLimit6.Name = "lblHojinTokiKojoLimit6"
        Me.lblHojinTokiKojoLimit6.Size = New System.Drawing.Size(17, 15)
        Me.lblHojinTokiKojoLimit6.TabIndex = 1882
        Me.lblHojinTokiKojoLimit6.Text = "10"
        '
        'lblHojinTokiKojoLimit7
        '
        Me.lblHojinTokiKojoLimit7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit7.Location = New System.Drawing.Point(249, 610)
        Me.lblHojinTokiKojoLimit7.Name = "lblHojinTokiKojoLimit7"
        Me.lblHojinTokiKojoLimit7.Size = New System.Drawing.Size(28, 15)
        Me.lblHojinTokiKojoLimit7.TabIndex = 1884
        Me.lblHojinTokiKojoLimit7.Text = "100"
        '
        'lblHojinTokiKojoLimit5
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKojoLimit5.Appearance = appearance14
        Me.lblHojinTokiKojoLimit5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKojoLimit5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKojoLimit5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit5.Location = New System.Drawing.Point(201, 597)
        Me.lblHojinTokiKojoLimit5.Name = "lblHojinTokiKojoLimit5"
        Me.lblHojinTokiKojoLimit5.Size = New System.Drawing.Size(56, 24)
        Me.lblHojinTokiKojoLimit5.TabIndex = 1881
        Me.lblHojinTokiKojoLimit5.Text = "＋(14)×"
        '
        'txtHojinTokuteiChushoKigyosha
        '
        Me.txtHojinTokuteiChushoKigyosha.BackColor = System.Drawing.Color.White
        Me.txtHojinTokuteiChushoKigyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokuteiChushoKigyosha.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinTokuteiChushoKigyosha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokuteiChushoKigyosha.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHojinTokuteiChushoKigyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokuteiChushoKigyosha.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokuteiChushoKigyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokuteiChushoKigyosha.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokuteiChushoKigyosha.Location = New System.Drawing.Point(303, 527)
        Me.txtHojinTokuteiChushoKigyosha.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokuteiChushoKigyosha.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokuteiChushoKigyosha.Name = "txtHojinTokuteiChushoKigyosha"
        Me.txtHojinTokuteiChushoKigyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinTokuteiChushoKigyosha.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokuteiChushoKigyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokuteiChushoKigyosha.TabIndex = 4
        Me.txtHojinTokuteiChushoKigyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokuteiChushoKigyosha.Value = Nothing
        '
        'lblHojinTokuteiChushoKigyosha
        '
        appearance40.TextVAlignAsString = "Middle"
        Me.lblHojinTokuteiChushoKigyosha.Appearance = appearance40
        Me.lblHojinTokuteiChushoKigyosha.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokuteiChushoKigyosha.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokuteiChushoKigyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokuteiChushoKigyosha.JustifyFull = True
        Me.lblHojinTokuteiChushoKigyosha.Location = New System.Drawing.Point(43, 528)
        Me.lblHojinTokuteiChushoKigyosha.Name = "lblHojinTokuteiChushoKigyosha"
        Me.lblHojinTokuteiChushoKigyosha.Size = New System.Drawing.Size(214, 18)
        Me.lblHojinTokuteiChushoKigyosha.TabIndex = 1879
        Me.lblHojinTokuteiChushoKigyosha.Text = "同上のうち特定中小企業者等に係る額"
        '
        'lblHojinZenkiSpecialKojogaku2
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiSpecialKojogaku2.Appearance = appearance15
        Me.lblHojinZenkiSpecialKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiSpecialKojogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiSpecialKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiSpecialKojogaku2.Location = New System.Drawing.Point(459, 749)
        Me.lblHojinZenkiSpecialKojogaku2.Name = "lblHojinZenkiSpecialKojogaku2"
        Me.lblHojinZenkiSpecialKojogaku2.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiSpecialKojogaku2.TabIndex = 0
        Me.lblHojinZenkiSpecialKojogaku2.Text = "(23)－(24)"
        '
        'lblHojinZenkiSpecialKojogaku1
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiSpecialKojogaku1.Appearance = appearance3
        Me.lblHojinZenkiSpecialKojogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiSpecialKojogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiSpecialKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiSpecialKojogaku1.JustifyFull = True
        Me.lblHojinZenkiSpecialKojogaku1.Location = New System.Drawing.Point(459, 721)
        Me.lblHojinZenkiSpecialKojogaku1.Name = "lblHojinZenkiSpecialKojogaku1"
        Me.lblHojinZenkiSpecialKojogaku1.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiSpecialKojogaku1.TabIndex = 0
        Me.lblHojinZenkiSpecialKojogaku1.Text = "当期繰越税額控除額"
        '
        'lblHojinZenkiZeiChokaKoseigaku2
        '
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiZeiChokaKoseigaku2.Appearance = appearance42
        Me.lblHojinZenkiZeiChokaKoseigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiZeiChokaKoseigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiZeiChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiZeiChokaKoseigaku2.Location = New System.Drawing.Point(459, 662)
        Me.lblHojinZenkiZeiChokaKoseigaku2.Name = "lblHojinZenkiZeiChokaKoseigaku2"
        Me.lblHojinZenkiZeiChokaKoseigaku2.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiZeiChokaKoseigaku2.TabIndex = 0
        Me.lblHojinZenkiZeiChokaKoseigaku2.Text = "(別表六(六)「8の⑮」)"
        '
        'lblHojinZenkiZeiChokaKoseigaku1
        '
        appearance41.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiZeiChokaKoseigaku1.Appearance = appearance41
        Me.lblHojinZenkiZeiChokaKoseigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiZeiChokaKoseigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiZeiChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiZeiChokaKoseigaku1.JustifyFull = True
        Me.lblHojinZenkiZeiChokaKoseigaku1.Location = New System.Drawing.Point(459, 634)
        Me.lblHojinZenkiZeiChokaKoseigaku1.Name = "lblHojinZenkiZeiChokaKoseigaku1"
        Me.lblHojinZenkiZeiChokaKoseigaku1.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiZeiChokaKoseigaku1.TabIndex = 0
        Me.lblHojinZenkiZeiChokaKoseigaku1.Text = "調整前法人税額超過構成額"
        '
        'lblHojinTokiZeiChokaKoseigaku2
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblHojinTokiZeiChokaKoseigaku2.Appearance = appearance18
        Me.lblHojinTokiZeiChokaKoseigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiZeiChokaKoseigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiZeiChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiZeiChokaKoseigaku2.Location = New System.Drawing.Point(47, 814)
        Me.lblHojinTokiZeiChokaKoseigaku2.Name = "lblHojinTokiZeiChokaKoseigaku2"
        Me.lblHojinTokiZeiChokaKoseigaku2.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiZeiChokaKoseigaku2.TabIndex = 0
        Me.lblHojinTokiZeiChokaKoseigaku2.Text = "(別表六(六)「8の⑯」)"
        '
        'lblHojinTokiZeiChokaKoseigaku1
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHojinTokiZeiChokaKoseigaku1.Appearance = appearance4
        Me.lblHojinTokiZeiChokaKoseigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiZeiChokaKoseigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiZeiChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiZeiChokaKoseigaku1.JustifyFull = True
        Me.lblHojinTokiZeiChokaKoseigaku1.Location = New System.Drawing.Point(47, 795)
        Me.lblHojinTokiZeiChokaKoseigaku1.Name = "lblHojinTokiZeiChokaKoseigaku1"
        Me.lblHojinTokiZeiChokaKoseigaku1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiZeiChokaKoseigaku1.TabIndex = 0
        Me.lblHojinTokiZeiChokaKoseigaku1.Text = "調整前法人税額超過構成額"
        '
        'lblHojinTokizeiKojoKanogaku2
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblHojinTokizeiKojoKanogaku2.Appearance = appearance16
        Me.lblHojinTokizeiKojoKanogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokizeiKojoKanogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokizeiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogaku2.Location = New System.Drawing.Point(47, 761)
        Me.lblHojinTokizeiKojoKanogaku2.Name = "lblHojinTokizeiKojoKanogaku2"
        Me.lblHojinTokizeiKojoKanogaku2.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokizeiKojoKanogaku2.TabIndex = 0
        Me.lblHojinTokizeiKojoKanogaku2.Text = "((15)と(17)のうち少ない金額)"
        '
        'lblHojinTokizeiKojoKanogaku1
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblHojinTokizeiKojoKanogaku1.Appearance = appearance5
        Me.lblHojinTokizeiKojoKanogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokizeiKojoKanogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokizeiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogaku1.JustifyFull = True
        Me.lblHojinTokizeiKojoKanogaku1.Location = New System.Drawing.Point(47, 742)
        Me.lblHojinTokizeiKojoKanogaku1.Name = "lblHojinTokizeiKojoKanogaku1"
        Me.lblHojinTokizeiKojoKanogaku1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokizeiKojoKanogaku1.TabIndex = 0
        Me.lblHojinTokizeiKojoKanogaku1.Text = "当期税額控除可能額"
        '
        'txtHojinZenkiSpecialKojogaku
        '
        Me.txtHojinZenkiSpecialKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiSpecialKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZenkiSpecialKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinZenkiSpecialKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZenkiSpecialKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiSpecialKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZenkiSpecialKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiSpecialKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZenkiSpecialKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiSpecialKojogaku.Location = New System.Drawing.Point(702, 733)
        Me.txtHojinZenkiSpecialKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZenkiSpecialKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZenkiSpecialKojogaku.Name = "txtHojinZenkiSpecialKojogaku"
        Me.txtHojinZenkiSpecialKojogaku.ReadOnly = True
        Me.txtHojinZenkiSpecialKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinZenkiSpecialKojogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinZenkiSpecialKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiSpecialKojogaku.TabIndex = 16
        Me.txtHojinZenkiSpecialKojogaku.TabStop = False
        Me.txtHojinZenkiSpecialKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinZenkiSpecialKojogaku.Value = Nothing
        '
        'txtHojinZenkiZeiChokaKoseigaku
        '
        Me.txtHojinZenkiZeiChokaKoseigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiZeiChokaKoseigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZenkiZeiChokaKoseigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinZenkiZeiChokaKoseigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZenkiZeiChokaKoseigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZenkiZeiChokaKoseigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZenkiZeiChokaKoseigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiZeiChokaKoseigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiZeiChokaKoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZenkiZeiChokaKoseigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiZeiChokaKoseigaku.Location = New System.Drawing.Point(702, 646)
        Me.txtHojinZenkiZeiChokaKoseigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZenkiZeiChokaKoseigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZenkiZeiChokaKoseigaku.Name = "txtHojinZenkiZeiChokaKoseigaku"
        Me.txtHojinZenkiZeiChokaKoseigaku.ReadOnly = True
        Me.txtHojinZenkiZeiChokaKoseigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinZenkiZeiChokaKoseigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinZenkiZeiChokaKoseigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiZeiChokaKoseigaku.TabIndex = 15
        Me.txtHojinZenkiZeiChokaKoseigaku.TabStop = False
        Me.txtHojinZenkiZeiChokaKoseigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinZenkiZeiChokaKoseigaku.Value = Nothing
        '
        'txtHojinTokiZeiChokaKoseigaku
        '
        Me.txtHojinTokiZeiChokaKoseigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiZeiChokaKoseigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiZeiChokaKoseigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinTokiZeiChokaKoseigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokiZeiChokaKoseigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiZeiChokaKoseigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTokiZeiChokaKoseigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiZeiChokaKoseigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiZeiChokaKoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiZeiChokaKoseigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiZeiChokaKoseigaku.Location = New System.Drawing.Point(303, 803)
        Me.txtHojinTokiZeiChokaKoseigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiZeiChokaKoseigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiZeiChokaKoseigaku.Name = "txtHojinTokiZeiChokaKoseigaku"
        Me.txtHojinTokiZeiChokaKoseigaku.ReadOnly = True
        Me.txtHojinTokiZeiChokaKoseigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinTokiZeiChokaKoseigaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiZeiChokaKoseigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiZeiChokaKoseigaku.TabIndex = 10
        Me.txtHojinTokiZeiChokaKoseigaku.TabStop = False
        Me.txtHojinTokiZeiChokaKoseigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiZeiChokaKoseigaku.Value = Nothing
        '
        'txtHojinTokizeiKojoKanogaku
        '
        Me.txtHojinTokizeiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokizeiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokizeiKojoKanogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinTokizeiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokizeiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokizeiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTokizeiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokizeiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokizeiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokizeiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokizeiKojoKanogaku.Location = New System.Drawing.Point(303, 750)
        Me.txtHojinTokizeiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokizeiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokizeiKojoKanogaku.Name = "txtHojinTokizeiKojoKanogaku"
        Me.txtHojinTokizeiKojoKanogaku.ReadOnly = True
    End Sub
End Class
