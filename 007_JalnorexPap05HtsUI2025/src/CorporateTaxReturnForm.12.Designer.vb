Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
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
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim shortcuts11() As System.String
        Dim shortcutKeys11() As GrapeCity.Win.Input.KeyActions
        Dim shortcuts12() As System.String
        Dim shortcutKeys12() As GrapeCity.Win.Input.KeyActions
        Dim shortcuts13() As System.String
        Dim shortcutKeys13() As GrapeCity.Win.Input.KeyActions
        Dim shortcuts14() As System.String
        Dim shortcutKeys14() As GrapeCity.Win.Input.KeyActions
        Me.txtKampuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKampuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuTotal.Location = New System.Drawing.Point(612, 330)
        Me.txtKampuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuTotal.Name = "txtKampuTotal"
        Me.txtKampuTotal.ReadOnly = True
        shortcutKeys11 = New GrapeCity.Win.Input.KeyActions(5) {}
        shortcutKeys11(0) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys11(1) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys11(2) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys11(3) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys11(4) = CType(1, GrapeCity.Win.Input.KeyActions)
        shortcutKeys11(5) = CType(2, GrapeCity.Win.Input.KeyActions)
        shortcuts11 = New String(5) {}
        shortcuts11(0) = "Ctrl+Add"
        shortcuts11(1) = "Ctrl+Subtract"
        shortcuts11(2) = "Ctrl+Multiply"
        shortcuts11(3) = "Ctrl+Divide"
        shortcuts11(4) = "Enter"
        shortcuts11(5) = "Shift+Enter"
        Me.txtKampuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcuts11, shortcutKeys11)
        Me.txtKampuTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtKampuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuTotal.TabIndex = 30
        Me.txtKampuTotal.TabStop = False
        Me.txtKampuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKampuTotal.Value = Nothing
        '
        'txtKampuTotalSoto
        '
        Me.txtKampuTotalSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuTotalSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuTotalSoto.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKampuTotalSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuTotalSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuTotalSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuTotalSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuTotalSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuTotalSoto.Location = New System.Drawing.Point(621, 314)
        Me.txtKampuTotalSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuTotalSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuTotalSoto.Name = "txtKampuTotalSoto"
        Me.txtKampuTotalSoto.ReadOnly = True
        shortcutKeys12 = New GrapeCity.Win.Input.KeyActions(5) {}
        shortcutKeys12(0) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys12(1) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys12(2) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys12(3) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys12(4) = CType(1, GrapeCity.Win.Input.KeyActions)
        shortcutKeys12(5) = CType(2, GrapeCity.Win.Input.KeyActions)
        shortcuts12 = New String(5) {}
        shortcuts12(0) = "Ctrl+Add"
        shortcuts12(1) = "Ctrl+Subtract"
        shortcuts12(2) = "Ctrl+Multiply"
        shortcuts12(3) = "Ctrl+Divide"
        shortcuts12(4) = "Enter"
        shortcuts12(5) = "Shift+Enter"
        Me.txtKampuTotalSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcuts12, shortcutKeys12)
        Me.txtKampuTotalSoto.Size = New System.Drawing.Size(117, 15)
        Me.txtKampuTotalSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuTotalSoto.TabIndex = 29
        Me.txtKampuTotalSoto.TabStop = False
        Me.txtKampuTotalSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKampuTotalSoto.Value = Nothing
        '
        'txtChukanNofuGaku
        '
        Me.txtChukanNofuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanNofuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtChukanNofuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChukanNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChukanNofuGaku.Location = New System.Drawing.Point(612, 227)
        Me.txtChukanNofuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanNofuGaku.Name = "txtChukanNofuGaku"
        Me.txtChukanNofuGaku.ReadOnly = True
        shortcutKeys13 = New GrapeCity.Win.Input.KeyActions(5) {}
        shortcutKeys13(0) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys13(1) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys13(2) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys13(3) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys13(4) = CType(1, GrapeCity.Win.Input.KeyActions)
        shortcutKeys13(5) = CType(2, GrapeCity.Win.Input.KeyActions)
        shortcuts13 = New String(5) {}
        shortcuts13(0) = "Ctrl+Add"
        shortcuts13(1) = "Ctrl+Subtract"
        shortcuts13(2) = "Ctrl+Multiply"
        shortcuts13(3) = "Ctrl+Divide"
        shortcuts13(4) = "Enter"
        shortcuts13(5) = "Shift+Enter"
        Me.txtChukanNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcuts13, shortcutKeys13)
        Me.txtChukanNofuGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtChukanNofuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanNofuGaku.TabIndex = 26
        Me.txtChukanNofuGaku.TabStop = False
        Me.txtChukanNofuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChukanNofuGaku.Value = Nothing
        '
        'lblShuseiNofuZeiTenki_4
        '
        Me.lblShuseiNofuZeiTenki_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiNofuZeiTenki_4.Location = New System.Drawing.Point(606, 378)
        Me.lblShuseiNofuZeiTenki_4.Name = "lblShuseiNofuZeiTenki_4"
        Me.lblShuseiNofuZeiTenki_4.Size = New System.Drawing.Size(14, 13)
        Me.lblShuseiNofuZeiTenki_4.TabIndex = 296
        Me.lblShuseiNofuZeiTenki_4.Text = "外"
        '
        'lblKampuTotal_4
        '
        Me.lblKampuTotal_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuTotal_4.Location = New System.Drawing.Point(606, 316)
        Me.lblKampuTotal_4.Name = "lblKampuTotal_4"
        Me.lblKampuTotal_4.Size = New System.Drawing.Size(14, 13)
        Me.lblKampuTotal_4.TabIndex = 292
        Me.lblKampuTotal_4.Text = "外"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeB
        Me.JalnorexLine55.Location = New System.Drawing.Point(586, 1)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine55.TabIndex = 150
        Me.JalnorexLine55.TabStop = False
        '
        'lblKampuSeikyuZei_4
        '
        Me.lblKampuSeikyuZei_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuSeikyuZei_4.Location = New System.Drawing.Point(606, 264)
        Me.lblKampuSeikyuZei_4.Name = "lblKampuSeikyuZei_4"
        Me.lblKampuSeikyuZei_4.Size = New System.Drawing.Size(14, 13)
        Me.lblKampuSeikyuZei_4.TabIndex = 291
        Me.lblKampuSeikyuZei_4.Text = "外"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine56.Location = New System.Drawing.Point(412, 220)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine56.TabIndex = 160
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine89.Location = New System.Drawing.Point(385, 498)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(357, 1)
        Me.JalnorexLine89.TabIndex = 133
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine88.Location = New System.Drawing.Point(384, 428)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(359, 1)
        Me.JalnorexLine88.TabIndex = 132
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine57.Location = New System.Drawing.Point(412, 255)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine57.TabIndex = 170
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine76.Location = New System.Drawing.Point(385, 358)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(357, 1)
        Me.JalnorexLine76.TabIndex = 70
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine58.Location = New System.Drawing.Point(412, 305)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine58.TabIndex = 180
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeB
        Me.JalnorexLine78.LineWidth = 2
        Me.JalnorexLine78.Location = New System.Drawing.Point(383, 1)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(2, 567)
        Me.JalnorexLine78.TabIndex = 111
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeB
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(753, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(2, 569)
        Me.JalnorexLine24.TabIndex = 110
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(752, 2)
        Me.JalnorexLine10.TabIndex = 110
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeB
        Me.JalnorexLine110.Location = New System.Drawing.Point(604, 1)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine110.TabIndex = 199
        Me.JalnorexLine110.TabStop = False
        '
        'lblTani3
        '
        Me.lblTani3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani3.Location = New System.Drawing.Point(728, 2)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(15, 14)
        Me.lblTani3.TabIndex = 146
        Me.lblTani3.Text = "円"
        '
        'txtKampuSeikyuZei
        '
        Me.txtKampuSeikyuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuSeikyuZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKampuSeikyuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKampuSeikyuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuSeikyuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuSeikyuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKampuSeikyuZei.Location = New System.Drawing.Point(612, 278)
        Me.txtKampuSeikyuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuSeikyuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuSeikyuZei.Name = "txtKampuSeikyuZei"
        shortcutKeys14 = New GrapeCity.Win.Input.KeyActions(5) {}
        shortcutKeys14(0) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys14(1) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys14(2) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys14(3) = CType(1024, GrapeCity.Win.Input.KeyActions)
        shortcutKeys14(4) = CType(1, GrapeCity.Win.Input.KeyActions)
        shortcutKeys14(5) = CType(2, GrapeCity.Win.Input.KeyActions)
        shortcuts14 = New String(5) {}
        shortcuts14(0) = "Ctrl+Add"
        shortcuts14(1) = "Ctrl+Subtract"
        shortcuts14(2) = "Ctrl+Multiply"
        shortcuts14(3) = "Ctrl+Divide"
        shortcuts14(4) = "Enter"
        shortcuts14(5) = "Shift+Enter"
        Me.txtKampuSeikyuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcuts14, shortcutKeys14)
        Me.txtKampuSeikyuZei.Size = New System.Drawing.Size(126, 21)
        Me.txtKampuSeikyuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuSeikyuZei.TabIndex = 28
        Me.txtKampuSeikyuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKampuSeikyuZei.Value = Nothing
        '
        'lblYokukiKurikoshiKesson_3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiKesson_3.Appearance = Appearance11
        Me.lblYokukiKurikoshiKesson_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiKesson_3.Location = New System.Drawing.Point(585, 499)
        Me.lblYokukiKurikoshiKesson_3.Name = "lblYokukiKurikoshiKesson_3"
        Me.lblYokukiKurikoshiKesson_3.Size = New System.Drawing.Size(21, 69)
        Me.lblYokukiKurikoshiKesson_3.TabIndex = 75
        Me.lblYokukiKurikoshiKesson_3.Text = "27"
        '
        'lblKessonTokiKojoGaku_3
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKessonTokiKojoGaku_3.Appearance = Appearance12
        Me.lblKessonTokiKojoGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonTokiKojoGaku_3.Location = New System.Drawing.Point(585, 429)
        Me.lblKessonTokiKojoGaku_3.Name = "lblKessonTokiKojoGaku_3"
        Me.lblKessonTokiKojoGaku_3.Size = New System.Drawing.Size(21, 69)
        Me.lblKessonTokiKojoGaku_3.TabIndex = 74
        Me.lblKessonTokiKojoGaku_3.Text = "26"
        '
        'lblShuseiNofuZeiTenki_3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShuseiNofuZeiTenki_3.Appearance = Appearance13
        Me.lblShuseiNofuZeiTenki_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiNofuZeiTenki_3.Location = New System.Drawing.Point(585, 359)
        Me.lblShuseiNofuZeiTenki_3.Name = "lblShuseiNofuZeiTenki_3"
        Me.lblShuseiNofuZeiTenki_3.Size = New System.Drawing.Size(21, 69)
        Me.lblShuseiNofuZeiTenki_3.TabIndex = 73
        Me.lblShuseiNofuZeiTenki_3.Text = "25"
        '
        'lblShotokuZei_2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblShotokuZei_2.Appearance = Appearance14
        Me.lblShotokuZei_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZei_2.Location = New System.Drawing.Point(585, 4)
        Me.lblShotokuZei_2.Name = "lblShotokuZei_2"
        Me.lblShotokuZei_2.Size = New System.Drawing.Size(21, 39)
        Me.lblShotokuZei_2.TabIndex = 84
        Me.lblShotokuZei_2.Text = "16"
        '
        'lblForeignZei_3
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblForeignZei_3.Appearance = Appearance15
        Me.lblForeignZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignZei_3.Location = New System.Drawing.Point(585, 49)
        Me.lblForeignZei_3.Name = "lblForeignZei_3"
        Me.lblForeignZei_3.Size = New System.Drawing.Size(21, 28)
        Me.lblForeignZei_3.TabIndex = 85
        Me.lblForeignZei_3.Text = "17"
        '
        'lblShotokuZeiTotal_3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShotokuZeiTotal_3.Appearance = Appearance16
        Me.lblShotokuZeiTotal_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeiTotal_3.Location = New System.Drawing.Point(585, 84)
        Me.lblShotokuZeiTotal_3.Name = "lblShotokuZeiTotal_3"
        Me.lblShotokuZeiTotal_3.Size = New System.Drawing.Size(21, 29)
        Me.lblShotokuZeiTotal_3.TabIndex = 86
        Me.lblShotokuZeiTotal_3.Text = "18"
        '
        'lblShotokuKojoGaku_3
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGaku_3.Appearance = Appearance17
        Me.lblShotokuKojoGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGaku_3.Location = New System.Drawing.Point(585, 119)
        Me.lblShotokuKojoGaku_3.Name = "lblShotokuKojoGaku_3"
        Me.lblShotokuKojoGaku_3.Size = New System.Drawing.Size(21, 28)
        Me.lblShotokuKojoGaku_3.TabIndex = 87
        Me.lblShotokuKojoGaku_3.Text = "19"
        '
        'lblShotokuNonKojoGaku_3
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShotokuNonKojoGaku_3.Appearance = Appearance18
        Me.lblShotokuNonKojoGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuNonKojoGaku_3.Location = New System.Drawing.Point(585, 154)
        Me.lblShotokuNonKojoGaku_3.Name = "lblShotokuNonKojoGaku_3"
        Me.lblShotokuNonKojoGaku_3.Size = New System.Drawing.Size(21, 28)
        Me.lblShotokuNonKojoGaku_3.TabIndex = 88
        Me.lblShotokuNonKojoGaku_3.Text = "20"
        '
        'lblShotokuZeiKampuGaku_3
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShotokuZeiKampuGaku_3.Appearance = Appearance19
        Me.lblShotokuZeiKampuGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeiKampuGaku_3.Location = New System.Drawing.Point(585, 188)
        Me.lblShotokuZeiKampuGaku_3.Name = "lblShotokuZeiKampuGaku_3"
        Me.lblShotokuZeiKampuGaku_3.Size = New System.Drawing.Size(21, 30)
        Me.lblShotokuZeiKampuGaku_3.TabIndex = 64
        Me.lblShotokuZeiKampuGaku_3.Text = "21"
        '
        'lblChukanNofuGaku_3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblChukanNofuGaku_3.Appearance = Appearance20
        Me.lblChukanNofuGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanNofuGaku_3.Location = New System.Drawing.Point(585, 224)
        Me.lblChukanNofuGaku_3.Name = "lblChukanNofuGaku_3"
        Me.lblChukanNofuGaku_3.Size = New System.Drawing.Size(21, 29)
        Me.lblChukanNofuGaku_3.TabIndex = 65
        Me.lblChukanNofuGaku_3.Text = "22"
        '
        'lblKampuSeikyuZei_3
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKampuSeikyuZei_3.Appearance = Appearance21
        Me.lblKampuSeikyuZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuSeikyuZei_3.Location = New System.Drawing.Point(585, 259)
        Me.lblKampuSeikyuZei_3.Name = "lblKampuSeikyuZei_3"
        Me.lblKampuSeikyuZei_3.Size = New System.Drawing.Size(21, 43)
        Me.lblKampuSeikyuZei_3.TabIndex = 66
        Me.lblKampuSeikyuZei_3.Text = "23"
        '
        'lblKakuteiHojinZei_9
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKakuteiHojinZei_9.Appearance = Appearance22
        Me.lblKakuteiHojinZei_9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_9.Location = New System.Drawing.Point(214, 525)
        Me.lblKakuteiHojinZei_9.Name = "lblKakuteiHojinZei_9"
        Me.lblKakuteiHojinZei_9.Size = New System.Drawing.Size(21, 42)
        Me.lblKakuteiHojinZei_9.TabIndex = 62
        Me.lblKakuteiHojinZei_9.Text = "15"
        '
        'lblChukanHojinZei_2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblChukanHojinZei_2.Appearance = Appearance23
        Me.lblChukanHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanHojinZei_2.Location = New System.Drawing.Point(214, 492)
        Me.lblChukanHojinZei_2.Name = "lblChukanHojinZei_2"
        Me.lblChukanHojinZei_2.Size = New System.Drawing.Size(21, 32)
        Me.lblChukanHojinZei_2.TabIndex = 61
        Me.lblChukanHojinZei_2.Text = "14"
        '
        'lblSashihikiShotokuZei_3
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblSashihikiShotokuZei_3.Appearance = Appearance24
        Me.lblSashihikiShotokuZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiShotokuZei_3.Location = New System.Drawing.Point(214, 458)
        Me.lblSashihikiShotokuZei_3.Name = "lblSashihikiShotokuZei_3"
        Me.lblSashihikiShotokuZei_3.Size = New System.Drawing.Size(21, 33)
        Me.lblSashihikiShotokuZei_3.TabIndex = 60
        Me.lblSashihikiShotokuZei_3.Text = "13"
        '
        'lblKojoZei_2
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Top"
        Me.lblKojoZei_2.Appearance = Appearance25
        Me.lblKojoZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoZei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZei_2.JustifyFull = True
        Me.lblKojoZei_2.JustifyPaddingLeft = 1
        Me.lblKojoZei_2.JustifyPaddingRight = 1
        Me.lblKojoZei_2.Location = New System.Drawing.Point(33, 443)
        Me.lblKojoZei_2.Name = "lblKojoZei_2"
        Me.lblKojoZei_2.Size = New System.Drawing.Size(184, 14)
        Me.lblKojoZei_2.TabIndex = 580
        Me.lblKojoZei_2.Text = "(((9)-(10)-(11))と(18)のうち少ない金額)"
        '
        'lblKojoZei_3
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKojoZei_3.Appearance = Appearance26
        Me.lblKojoZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZei_3.Location = New System.Drawing.Point(214, 425)
        Me.lblKojoZei_3.Name = "lblKojoZei_3"
        Me.lblKojoZei_3.Size = New System.Drawing.Size(21, 32)
        Me.lblKojoZei_3.TabIndex = 59
        Me.lblKojoZei_3.Text = "12"
        '
        'lblHojinZeiTotal_3
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblHojinZeiTotal_3.Appearance = Appearance27
        Me.lblHojinZeiTotal_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiTotal_3.Location = New System.Drawing.Point(214, 330)
        Me.lblHojinZeiTotal_3.Name = "lblHojinZeiTotal_3"
        Me.lblHojinZeiTotal_3.Size = New System.Drawing.Size(21, 26)
        Me.lblHojinZeiTotal_3.TabIndex = 57
        Me.lblHojinZeiTotal_3.Text = "9"
        '
        'lblKampuTotal_3
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKampuTotal_3.Appearance = Appearance28
        Me.lblKampuTotal_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuTotal_3.Location = New System.Drawing.Point(585, 310)
        Me.lblKampuTotal_3.Name = "lblKampuTotal_3"
        Me.lblKampuTotal_3.Size = New System.Drawing.Size(21, 43)
        Me.lblKampuTotal_3.TabIndex = 67
        Me.lblKampuTotal_3.Text = "24"
        '
        'lblKakuteiHojinZei_8
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKakuteiHojinZei_8.Appearance = Appearance29
        Me.lblKakuteiHojinZei_8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_8.Font = New System.Drawing.Font("NSimSun", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKakuteiHojinZei_8.Location = New System.Drawing.Point(193, 530)
        Me.lblKakuteiHojinZei_8.Name = "lblKakuteiHojinZei_8"
        Me.lblKakuteiHojinZei_8.Size = New System.Drawing.Size(41, 41)
        Me.lblKakuteiHojinZei_8.TabIndex = 707
        Me.lblKakuteiHojinZei_8.Text = "）"
        '
        'lblKakuteiHojinZei_4
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKakuteiHojinZei_4.Appearance = Appearance30
        Me.lblKakuteiHojinZei_4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_4.Font = New System.Drawing.Font("NSimSun", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKakuteiHojinZei_4.Location = New System.Drawing.Point(76, 530)
        Me.lblKakuteiHojinZei_4.Name = "lblKakuteiHojinZei_4"
        Me.lblKakuteiHojinZei_4.Size = New System.Drawing.Size(41, 41)
        Me.lblKakuteiHojinZei_4.TabIndex = 703
        Me.lblKakuteiHojinZei_4.Text = "（"
        '
        'lblForeignShotokuKojoGaku_2
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku_2.Appearance = Appearance31
        Me.lblForeignShotokuKojoGaku_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignShotokuKojoGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGaku_2.JustifyFull = True
        Me.lblForeignShotokuKojoGaku_2.JustifyPaddingLeft = 1
        Me.lblForeignShotokuKojoGaku_2.JustifyPaddingRight = 1
        Me.lblForeignShotokuKojoGaku_2.Location = New System.Drawing.Point(34, 371)
        Me.lblForeignShotokuKojoGaku_2.Name = "lblForeignShotokuKojoGaku_2"
        Me.lblForeignShotokuKojoGaku_2.Size = New System.Drawing.Size(181, 15)
        Me.lblForeignShotokuKojoGaku_2.TabIndex = 722
        Me.lblForeignShotokuKojoGaku_2.Text = "外国関係会社等に係る控除対象"
        '
        'lblForeignShotokuKojoGaku_1
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku_1.Appearance = Appearance32
        Me.lblForeignShotokuKojoGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignShotokuKojoGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGaku_1.JustifyFull = True
        Me.lblForeignShotokuKojoGaku_1.JustifyPaddingLeft = 1
        Me.lblForeignShotokuKojoGaku_1.JustifyPaddingRight = 1
        Me.lblForeignShotokuKojoGaku_1.Location = New System.Drawing.Point(34, 359)
        Me.lblForeignShotokuKojoGaku_1.Name = "lblForeignShotokuKojoGaku_1"
        Me.lblForeignShotokuKojoGaku_1.Size = New System.Drawing.Size(181, 15)
        Me.lblForeignShotokuKojoGaku_1.TabIndex = 723
        Me.lblForeignShotokuKojoGaku_1.Text = "分配時調整外国税相当額及び"
        '
        'lblKasoKeiriKojoZei_2
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriKojoZei_2.Appearance = Appearance33
        Me.lblKasoKeiriKojoZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasoKeiriKojoZei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojoZei_2.JustifyFull = True
        Me.lblKasoKeiriKojoZei_2.JustifyPaddingLeft = 1
        Me.lblKasoKeiriKojoZei_2.JustifyPaddingRight = 1
        Me.lblKasoKeiriKojoZei_2.Location = New System.Drawing.Point(34, 411)
        Me.lblKasoKeiriKojoZei_2.Name = "lblKasoKeiriKojoZei_2"
        Me.lblKasoKeiriKojoZei_2.Size = New System.Drawing.Size(181, 15)
        Me.lblKasoKeiriKojoZei_2.TabIndex = 981
        Me.lblKasoKeiriKojoZei_2.Text = "更生に伴う控除法人税額"
        '
        'lblForeignShotokuKojoGaku_4
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku_4.Appearance = Appearance34
        Me.lblForeignShotokuKojoGaku_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGaku_4.Location = New System.Drawing.Point(214, 364)
        Me.lblForeignShotokuKojoGaku_4.Name = "lblForeignShotokuKojoGaku_4"
        Me.lblForeignShotokuKojoGaku_4.Size = New System.Drawing.Size(21, 26)
        Me.lblForeignShotokuKojoGaku_4.TabIndex = 980
        Me.lblForeignShotokuKojoGaku_4.Text = "10"
        '
        'lblKasoKeiriKojoZei_3
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriKojoZei_3.Appearance = Appearance35
        Me.lblKasoKeiriKojoZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojoZei_3.Location = New System.Drawing.Point(214, 397)
        Me.lblKasoKeiriKojoZei_3.Name = "lblKasoKeiriKojoZei_3"
        Me.lblKasoKeiriKojoZei_3.Size = New System.Drawing.Size(21, 27)
        Me.lblKasoKeiriKojoZei_3.TabIndex = 982
        Me.lblKasoKeiriKojoZei_3.Text = "11"

    End Sub

End Class
