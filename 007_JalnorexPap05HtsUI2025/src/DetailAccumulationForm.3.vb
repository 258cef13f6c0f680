Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblMinoHojinzei5
        '
        Me.lblMinoHojinzei5.JustifyPaddingRight = 5
        Me.lblMinoHojinzei5.Location = New System.Drawing.Point(47, 113)
        Me.lblMinoHojinzei5.Name = "lblMinoHojinzei5"
        Me.lblMinoHojinzei5.Size = New System.Drawing.Size(139, 17)
        Me.lblMinoHojinzei5.TabIndex = 647
        Me.lblMinoHojinzei5.Text = "未納地方法人税"
        '
        'lblKurikoshiSoneki4Uchi
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKurikoshiSoneki4Uchi.Appearance = Appearance2
        Me.lblKurikoshiSoneki4Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiSoneki4Uchi.Location = New System.Drawing.Point(656, 4)
        Me.lblKurikoshiSoneki4Uchi.Name = "lblKurikoshiSoneki4Uchi"
        Me.lblKurikoshiSoneki4Uchi.Size = New System.Drawing.Size(20, 17)
        Me.lblKurikoshiSoneki4Uchi.TabIndex = 646
        Me.lblKurikoshiSoneki4Uchi.Text = "内"
        '
        'lblKurikoshiSoneki3Uchi
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKurikoshiSoneki3Uchi.Appearance = Appearance16
        Me.lblKurikoshiSoneki3Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiSoneki3Uchi.Location = New System.Drawing.Point(507, 4)
        Me.lblKurikoshiSoneki3Uchi.Name = "lblKurikoshiSoneki3Uchi"
        Me.lblKurikoshiSoneki3Uchi.Size = New System.Drawing.Size(20, 17)
        Me.lblKurikoshiSoneki3Uchi.TabIndex = 645
        Me.lblKurikoshiSoneki3Uchi.Text = "内"
        '
        'txtKurikoshiSoneki4Uchi
        '
        Me.txtKurikoshiSoneki4Uchi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiSoneki4Uchi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiSoneki4Uchi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKurikoshiSoneki4Uchi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurikoshiSoneki4Uchi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiSoneki4Uchi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKurikoshiSoneki4Uchi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiSoneki4Uchi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiSoneki4Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKurikoshiSoneki4Uchi.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiSoneki4Uchi.Location = New System.Drawing.Point(680, 2)
        Me.txtKurikoshiSoneki4Uchi.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKurikoshiSoneki4Uchi.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKurikoshiSoneki4Uchi.Name = "txtKurikoshiSoneki4Uchi"
        Me.txtKurikoshiSoneki4Uchi.ReadOnly = True
        Me.txtKurikoshiSoneki4Uchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKurikoshiSoneki4Uchi.Size = New System.Drawing.Size(115, 21)
        Me.txtKurikoshiSoneki4Uchi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiSoneki4Uchi.TabIndex = 644
        Me.txtKurikoshiSoneki4Uchi.TabStop = False
        Me.txtKurikoshiSoneki4Uchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurikoshiSoneki4Uchi.Value = Nothing
        '
        'txtKurikoshiSoneki3Uchi
        '
        Me.txtKurikoshiSoneki3Uchi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiSoneki3Uchi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKurikoshiSoneki3Uchi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurikoshiSoneki3Uchi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiSoneki3Uchi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiSoneki3Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKurikoshiSoneki3Uchi.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiSoneki3Uchi.Location = New System.Drawing.Point(531, 2)
        Me.txtKurikoshiSoneki3Uchi.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKurikoshiSoneki3Uchi.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKurikoshiSoneki3Uchi.Name = "txtKurikoshiSoneki3Uchi"
        Me.txtKurikoshiSoneki3Uchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKurikoshiSoneki3Uchi.Size = New System.Drawing.Size(115, 21)
        Me.txtKurikoshiSoneki3Uchi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiSoneki3Uchi.TabIndex = 2
        Me.txtKurikoshiSoneki3Uchi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurikoshiSoneki3Uchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurikoshiSoneki3Uchi.Value = Nothing
        '
        'lblMinoHojinzeitou5
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzeitou5.Appearance = Appearance3
        Me.lblMinoHojinzeitou5.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinzeitou5.Location = New System.Drawing.Point(Me.MeisaiMaxNumber, 315)
        Me.lblMinoHojinzeitou5.Name = "lblMinoHojinzeitou5"
        Me.lblMinoHojinzeitou5.Size = New System.Drawing.Size(17, 14)
        Me.lblMinoHojinzeitou5.TabIndex = 632
        Me.lblMinoHojinzeitou5.Text = "∨"
        '
        'lblMinoHojinzeitou4
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzeitou4.Appearance = Appearance15
        Me.lblMinoHojinzeitou4.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinzeitou4.Location = New System.Drawing.Point(Me.MeisaiMaxNumber, 112)
        Me.lblMinoHojinzeitou4.Name = "lblMinoHojinzeitou4"
        Me.lblMinoHojinzeitou4.Size = New System.Drawing.Size(17, 15)
        Me.lblMinoHojinzeitou4.TabIndex = 631
        Me.lblMinoHojinzeitou4.Text = "∧"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(802, 1)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 334)
        Me.JalnorexLine11.TabIndex = 620
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine46.TabIndex = 630
        Me.JalnorexLine46.TabStop = False
        '
        'txtMinoShityosonKakutei
        '
        Me.txtMinoShityosonKakutei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoShityosonKakutei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoShityosonKakutei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtMinoShityosonKakutei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoShityosonKakutei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoShityosonKakutei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoShityosonKakutei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityosonKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtMinoShityosonKakutei.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoShityosonKakutei.Location = New System.Drawing.Point(547, 344)
        Me.txtMinoShityosonKakutei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoShityosonKakutei.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoShityosonKakutei.Name = "txtMinoShityosonKakutei"
        Me.txtMinoShityosonKakutei.ReadOnly = True
        Me.txtMinoShityosonKakutei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinoShityosonKakutei.Size = New System.Drawing.Size(105, 21)
        Me.txtMinoShityosonKakutei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityosonKakutei.TabIndex = 14
        Me.txtMinoShityosonKakutei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoShityosonKakutei.Value = Nothing
        '
        'txtMinoShityosonChukan
        '
        Me.txtMinoShityosonChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoShityosonChukan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoShityosonChukan.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtMinoShityosonChukan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoShityosonChukan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoShityosonChukan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoShityosonChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityosonChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtMinoShityosonChukan.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoShityosonChukan.Location = New System.Drawing.Point(547, 307)
        Me.txtMinoShityosonChukan.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoShityosonChukan.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoShityosonChukan.Name = "txtMinoShityosonChukan"
        Me.txtMinoShityosonChukan.ReadOnly = True
        Me.txtMinoShityosonChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinoShityosonChukan.Size = New System.Drawing.Size(105, 21)
        Me.txtMinoShityosonChukan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityosonChukan.TabIndex = 13
        Me.txtMinoShityosonChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoShityosonChukan.Value = Nothing
        '
        'txtMinoTodofukenKakutei
        '
        Me.txtMinoTodofukenKakutei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoTodofukenKakutei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoTodofukenKakutei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtMinoTodofukenKakutei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoTodofukenKakutei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoTodofukenKakutei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoTodofukenKakutei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofukenKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtMinoTodofukenKakutei.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoTodofukenKakutei.Location = New System.Drawing.Point(547, 269)
        Me.txtMinoTodofukenKakutei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoTodofukenKakutei.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoTodofukenKakutei.Name = "txtMinoTodofukenKakutei"
        Me.txtMinoTodofukenKakutei.ReadOnly = True
        Me.txtMinoTodofukenKakutei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinoTodofukenKakutei.Size = New System.Drawing.Size(105, 21)
        Me.txtMinoTodofukenKakutei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofukenKakutei.TabIndex = 10
        Me.txtMinoTodofukenKakutei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoTodofukenKakutei.Value = Nothing
        '
        'txtMinoTodofukenChukan
        '
        Me.txtMinoTodofukenChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoTodofukenChukan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoTodofukenChukan.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtMinoTodofukenChukan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoTodofukenChukan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoTodofukenChukan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoTodofukenChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofukenChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtMinoTodofukenChukan.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoTodofukenChukan.Location = New System.Drawing.Point(547, 232)
        Me.txtMinoTodofukenChukan.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoTodofukenChukan.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoTodofukenChukan.Name = "txtMinoTodofukenChukan"
        Me.txtMinoTodofukenChukan.ReadOnly = True
        Me.txtMinoTodofukenChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinoTodofukenChukan.Size = New System.Drawing.Size(105, 21)
        Me.txtMinoTodofukenChukan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofukenChukan.TabIndex = 9
        Me.txtMinoTodofukenChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoTodofukenChukan.Value = Nothing
        '
        'txtMinoHojinKakutei
        '
        Me.txtMinoHojinKakutei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoHojinKakutei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoHojinKakutei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtMinoHojinKakutei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoHojinKakutei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoHojinKakutei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoHojinKakutei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtMinoHojinKakutei.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoHojinKakutei.Location = New System.Drawing.Point(547, 120)
        Me.txtMinoHojinKakutei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoHojinKakutei.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoHojinKakutei.Name = "txtMinoHojinKakutei"
        Me.txtMinoHojinKakutei.ReadOnly = True
        Me.txtMinoHojinKakutei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinoHojinKakutei.Size = New System.Drawing.Size(105, 21)
        Me.txtMinoHojinKakutei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinKakutei.TabIndex = 6
        Me.txtMinoHojinKakutei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoHojinKakutei.Value = Nothing
        '
        'txtMinoHojinChukan
        '
        Me.txtMinoHojinChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoHojinChukan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoHojinChukan.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtMinoHojinChukan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoHojinChukan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoHojinChukan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoHojinChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtMinoHojinChukan.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoHojinChukan.Location = New System.Drawing.Point(547, 85)
        Me.txtMinoHojinChukan.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoHojinChukan.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoHojinChukan.Name = "txtMinoHojinChukan"
        Me.txtMinoHojinChukan.ReadOnly = True
        Me.txtMinoHojinChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinoHojinChukan.Size = New System.Drawing.Size(105, 21)
        Me.txtMinoHojinChukan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinChukan.TabIndex = 5
        Me.txtMinoHojinChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoHojinChukan.Value = Nothing
        '
        'lblMinoShityosonkakutei
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMinoShityosonkakutei.Appearance = Appearance4
        Me.lblMinoShityosonkakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoShityosonkakutei.JustifyFull = True
        Me.lblMinoShityosonkakutei.Location = New System.Drawing.Point(506, 347)
        Me.lblMinoShityosonkakutei.Name = "lblMinoShityosonkakutei"
        Me.lblMinoShityosonkakutei.Size = New System.Drawing.Size(25, 17)
        Me.lblMinoShityosonkakutei.TabIndex = 643
        Me.lblMinoShityosonkakutei.Text = "確定"
        '
        'lblMinoTodofukenKakutei
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMinoTodofukenKakutei.Appearance = Appearance5
        Me.lblMinoTodofukenKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoTodofukenKakutei.JustifyFull = True
        Me.lblMinoTodofukenKakutei.Location = New System.Drawing.Point(506, 273)
        Me.lblMinoTodofukenKakutei.Name = "lblMinoTodofukenKakutei"
        Me.lblMinoTodofukenKakutei.Size = New System.Drawing.Size(25, 17)
        Me.lblMinoTodofukenKakutei.TabIndex = 642
        Me.lblMinoTodofukenKakutei.Text = "確定"
        '
        'lblMinoHojinKakutei
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblMinoHojinKakutei.Appearance = Appearance6
        Me.lblMinoHojinKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinKakutei.JustifyFull = True
        Me.lblMinoHojinKakutei.Location = New System.Drawing.Point(506, 122)
        Me.lblMinoHojinKakutei.Name = "lblMinoHojinKakutei"
        Me.lblMinoHojinKakutei.Size = New System.Drawing.Size(25, 17)
        Me.lblMinoHojinKakutei.TabIndex = 641
        Me.lblMinoHojinKakutei.Text = "確定"
        '
        'lblMinoShityosonChukan
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblMinoShityosonChukan.Appearance = Appearance7
        Me.lblMinoShityosonChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoShityosonChukan.JustifyFull = True
        Me.lblMinoShityosonChukan.Location = New System.Drawing.Point(506, 310)
        Me.lblMinoShityosonChukan.Name = "lblMinoShityosonChukan"
        Me.lblMinoShityosonChukan.Size = New System.Drawing.Size(25, 17)
        Me.lblMinoShityosonChukan.TabIndex = 640
        Me.lblMinoShityosonChukan.Text = "中間"
        '
        'lblMinoTodofukenChukan
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblMinoTodofukenChukan.Appearance = Appearance8
        Me.lblMinoTodofukenChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoTodofukenChukan.JustifyFull = True
        Me.lblMinoTodofukenChukan.Location = New System.Drawing.Point(506, 236)
        Me.lblMinoTodofukenChukan.Name = "lblMinoTodofukenChukan"
        Me.lblMinoTodofukenChukan.Size = New System.Drawing.Size(25, 16)
        Me.lblMinoTodofukenChukan.TabIndex = 639
        Me.lblMinoTodofukenChukan.Text = "中間"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(531, 74)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 298)
        Me.JalnorexLine53.TabIndex = 637
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(504, 336)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine52.TabIndex = 636
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(504, 113)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine51.TabIndex = 635
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(504, 261)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine50.TabIndex = 634
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(46, 297)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(756, 1)
        Me.JalnorexLine49.TabIndex = 633
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(208, 1)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 408)
        Me.JalnorexLine27.TabIndex = 610
        Me.JalnorexLine27.TabStop = False
        '
        'lblMinoHojinzeitou2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzeitou2.Appearance = Appearance14
        Me.lblMinoHojinzeitou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblMinoHojinzeitou2.Location = New System.Drawing.Point(21, 122)
        Me.lblMinoHojinzeitou2.Name = "lblMinoHojinzeitou2"
        Me.lblMinoHojinzeitou2.Size = New System.Drawing.Size(14, 196)
        Me.lblMinoHojinzeitou2.TabIndex = 525
        Me.lblMinoHojinzeitou2.Text = "各" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "得" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 372)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine24.TabIndex = 627
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(2, 74)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine17.TabIndex = 623
        Me.JalnorexLine17.TabStop = False
        '
        'lblMinoHojinzei1
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzei1.Appearance = Appearance44
        Me.lblMinoHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinzei1.JustifyFull = True
        Me.lblMinoHojinzei1.JustifyPaddingLeft = 5
        Me.lblMinoHojinzei1.JustifyPaddingRight = 5
        Me.lblMinoHojinzei1.Location = New System.Drawing.Point(61, 85)
        Me.lblMinoHojinzei1.Name = "lblMinoHojinzei1"
        Me.lblMinoHojinzei1.Size = New System.Drawing.Size(112, 17)
        Me.lblMinoHojinzei1.TabIndex = 536
        Me.lblMinoHojinzei1.Text = "未納法人税及び"
        '
        'lblMinoHojinzei2
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzei2.Appearance = Appearance45
        Me.lblMinoHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinzei2.JustifyFull = True
        Me.lblMinoHojinzei2.JustifyPaddingLeft = 5
        Me.lblMinoHojinzei2.JustifyPaddingRight = 5
        Me.lblMinoHojinzei2.Location = New System.Drawing.Point(47, 104)
        Me.lblMinoHojinzei2.Name = "lblMinoHojinzei2"
        Me.lblMinoHojinzei2.Size = New System.Drawing.Size(139, 17)
        Me.lblMinoHojinzei2.TabIndex = 536
        Me.lblMinoHojinzei2.Text = "未納復興特別法人税"
        '
        'RowNumberLabel31
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.RowNumberLabel31.Appearance = Appearance46
        Me.RowNumberLabel31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel31.Location = New System.Drawing.Point(189, 373)
        Me.RowNumberLabel31.Name = "lblNo31"
    End Sub

#End Region

End Class
