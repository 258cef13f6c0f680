Partial Public Class frmHtsB01Jiyo
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblChihoShuseiChukanKampuJiyo
        '
        Me.lblChihoShuseiChukanKampuJiyo.Size = New System.Drawing.Size(174, 17)
        Me.lblChihoShuseiChukanKampuJiyo.TabIndex = 18
        Me.lblChihoShuseiChukanKampuJiyo.Text = "還付金額"
        '
        'lblChihoShuseiKakuteiHojinZeiJiyo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.Appearance = Appearance44
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.JustifyFull = True
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.Location = New System.Drawing.Point(64, 13)
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.Name = "lblChihoShuseiKakuteiHojinZeiJiyo"
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.Size = New System.Drawing.Size(174, 17)
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.TabIndex = 15
        Me.lblChihoShuseiKakuteiHojinZeiJiyo.Text = "確定地方法人税額"
        '
        'lblChihoShuseiKampuJiyo1
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblChihoShuseiKampuJiyo1.Appearance = Appearance45
        Me.lblChihoShuseiKampuJiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiKampuJiyo1.JustifyFull = True
        Me.lblChihoShuseiKampuJiyo1.Location = New System.Drawing.Point(63, 85)
        Me.lblChihoShuseiKampuJiyo1.Name = "lblChihoShuseiKampuJiyo1"
        Me.lblChihoShuseiKampuJiyo1.Size = New System.Drawing.Size(174, 17)
        Me.lblChihoShuseiKampuJiyo1.TabIndex = 21
        Me.lblChihoShuseiKampuJiyo1.Text = "欠損金の繰戻しによる"
        '
        'lblChihoShuseiNofuZeiJiyo2
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblChihoShuseiNofuZeiJiyo2.Appearance = Appearance46
        Me.lblChihoShuseiNofuZeiJiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoShuseiNofuZeiJiyo2.JustifyFull = True
        Me.lblChihoShuseiNofuZeiJiyo2.Location = New System.Drawing.Point(33, 153)
        Me.lblChihoShuseiNofuZeiJiyo2.Name = "lblChihoShuseiNofuZeiJiyo2"
        Me.lblChihoShuseiNofuZeiJiyo2.Size = New System.Drawing.Size(209, 17)
        Me.lblChihoShuseiNofuZeiJiyo2.TabIndex = 26
        Me.lblChihoShuseiNofuZeiJiyo2.Text = "地方法人税額"
        '
        'lblChihoShuseiNofuZeiJiyo1
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblChihoShuseiNofuZeiJiyo1.Appearance = Appearance47
        Me.lblChihoShuseiNofuZeiJiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoShuseiNofuZeiJiyo1.JustifyFull = True
        Me.lblChihoShuseiNofuZeiJiyo1.Location = New System.Drawing.Point(33, 134)
        Me.lblChihoShuseiNofuZeiJiyo1.Name = "lblChihoShuseiNofuZeiJiyo1"
        Me.lblChihoShuseiNofuZeiJiyo1.Size = New System.Drawing.Size(209, 17)
        Me.lblChihoShuseiNofuZeiJiyo1.TabIndex = 25
        Me.lblChihoShuseiNofuZeiJiyo1.Text = "この申告により納付すべき"
        '
        'lblSub3SotoGaki1
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblSub3SotoGaki1.Appearance = Appearance48
        Me.lblSub3SotoGaki1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblSub3SotoGaki1.Location = New System.Drawing.Point(264, 63)
        Me.lblSub3SotoGaki1.Name = "lblSub3SotoGaki1"
        Me.lblSub3SotoGaki1.Size = New System.Drawing.Size(18, 16)
        Me.lblSub3SotoGaki1.TabIndex = 17
        Me.lblSub3SotoGaki1.Text = "外"
        '
        'lblSub3SotoGaki2
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblSub3SotoGaki2.Appearance = Appearance49
        Me.lblSub3SotoGaki2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblSub3SotoGaki2.Location = New System.Drawing.Point(264, 125)
        Me.lblSub3SotoGaki2.Name = "lblSub3SotoGaki2"
        Me.lblSub3SotoGaki2.Size = New System.Drawing.Size(18, 16)
        Me.lblSub3SotoGaki2.TabIndex = 25
        Me.lblSub3SotoGaki2.Text = "外"
        '
        'txtShuseiNofuZei
        '
        Me.txtShuseiNofuZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShuseiNofuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiNofuZei.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtShuseiNofuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiNofuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiNofuZei.Location = New System.Drawing.Point(268, 156)
        Me.txtShuseiNofuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiNofuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiNofuZei.Name = "txtShuseiNofuZei"
        Me.txtShuseiNofuZei.ReadOnly = True
        Me.txtShuseiNofuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShuseiNofuZei.Size = New System.Drawing.Size(137, 21)
        Me.txtShuseiNofuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZei.TabIndex = 5
        Me.txtShuseiNofuZei.Value = Nothing
        '
        'txtShuseiNofuZeiSoto
        '
        Me.txtShuseiNofuZeiSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiNofuZeiSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiNofuZeiSoto.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtShuseiNofuZeiSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShuseiNofuZeiSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiNofuZeiSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShuseiNofuZeiSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShuseiNofuZeiSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZeiSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtShuseiNofuZeiSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShuseiNofuZeiSoto.Location = New System.Drawing.Point(284, 135)
        Me.txtShuseiNofuZeiSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiNofuZeiSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiNofuZeiSoto.Name = "txtShuseiNofuZeiSoto"
        Me.txtShuseiNofuZeiSoto.ReadOnly = True
        Me.txtShuseiNofuZeiSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShuseiNofuZeiSoto.Size = New System.Drawing.Size(121, 15)
        Me.txtShuseiNofuZeiSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZeiSoto.TabIndex = 4
        Me.txtShuseiNofuZeiSoto.TabStop = False
        Me.txtShuseiNofuZeiSoto.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine13.Location = New System.Drawing.Point(243, 1)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 183)
        Me.JalnorexLine13.TabIndex = 1016
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine14.Location = New System.Drawing.Point(262, 1)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 183)
        Me.JalnorexLine14.TabIndex = 1017
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZON
        Me.JalnorexLine24.Location = New System.Drawing.Point(64, 61)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(347, 1)
        Me.JalnorexLine24.TabIndex = 1268
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZON
        Me.JalnorexLine23.Location = New System.Drawing.Point(33, 122)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(379, 1)
        Me.JalnorexLine23.TabIndex = 1267
        Me.JalnorexLine23.TabStop = False
        '
        'txtShuseiKampuGakuSoto
        '
        Me.txtShuseiKampuGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiKampuGakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtShuseiKampuGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiKampuGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiKampuGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtShuseiKampuGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiKampuGakuSoto.Location = New System.Drawing.Point(284, 72)
        Me.txtShuseiKampuGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiKampuGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiKampuGakuSoto.Name = "txtShuseiKampuGakuSoto"
        Me.txtShuseiKampuGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShuseiKampuGakuSoto.Size = New System.Drawing.Size(121, 15)
        Me.txtShuseiKampuGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiKampuGakuSoto.TabIndex = 2
        Me.txtShuseiKampuGakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShuseiKampuGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShuseiKampuGakuSoto.Value = Nothing
        '
        'txtShuseiKampuGaku
        '
        Me.txtShuseiKampuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiKampuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtShuseiKampuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiKampuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiKampuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiKampuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiKampuGaku.Location = New System.Drawing.Point(268, 93)
        Me.txtShuseiKampuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiKampuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiKampuGaku.Name = "txtShuseiKampuGaku"
        Me.txtShuseiKampuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShuseiKampuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShuseiKampuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiKampuGaku.TabIndex = 3
        Me.txtShuseiKampuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShuseiKampuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShuseiKampuGaku.Value = Nothing
        '
        'txtShuseiHojinZei
        '
        Me.txtShuseiHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtShuseiHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiHojinZei.Location = New System.Drawing.Point(268, 21)
        Me.txtShuseiHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiHojinZei.Name = "txtShuseiHojinZei"
        Me.txtShuseiHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShuseiHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtShuseiHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiHojinZei.TabIndex = 1
        Me.txtShuseiHojinZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShuseiHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShuseiHojinZei.Value = Nothing
        '
        'lblNoShuseiKampuGaku
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblNoShuseiKampuGaku.Appearance = Appearance50
        Me.lblNoShuseiKampuGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoShuseiKampuGaku.Location = New System.Drawing.Point(243, 63)
        Me.lblNoShuseiKampuGaku.Name = "lblNoShuseiKampuGaku"
        Me.lblNoShuseiKampuGaku.Size = New System.Drawing.Size(21, 59)
        Me.lblNoShuseiKampuGaku.TabIndex = 16
        Me.lblNoShuseiKampuGaku.Text = "56"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine19.Location = New System.Drawing.Point(64, 2)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine19.TabIndex = 1265
        Me.JalnorexLine19.TabStop = False
        '
        'lblNoShuseiHojinZei
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblNoShuseiHojinZei.Appearance = Appearance51
        Me.lblNoShuseiHojinZei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoShuseiHojinZei.Location = New System.Drawing.Point(243, 2)
        Me.lblNoShuseiHojinZei.Name = "lblNoShuseiHojinZei"
        Me.lblNoShuseiHojinZei.Size = New System.Drawing.Size(21, 59)
        Me.lblNoShuseiHojinZei.TabIndex = 13
        Me.lblNoShuseiHojinZei.Text = "55"
        '
        'lblKonoShinkokuMae1
        '
        Me.lblKonoShinkokuMae1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKonoShinkokuMae1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKonoShinkokuMae1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKonoShinkokuMae1.IsVertical = True
        Me.lblKonoShinkokuMae1.Location = New System.Drawing.Point(38, 2)
        Me.lblKonoShinkokuMae1.Name = "lblKonoShinkokuMae1"
        Me.lblKonoShinkokuMae1.Size = New System.Drawing.Size(18, 120)
        Me.lblKonoShinkokuMae1.TabIndex = 1
        Me.lblKonoShinkokuMae1.TabStop = False
        Me.lblKonoShinkokuMae1.Text = "この申告前の"
        Me.lblKonoShinkokuMae1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHojinZeigakuNoKeisan
        '
        Me.lblHojinZeigakuNoKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeigakuNoKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeigakuNoKeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHojinZeigakuNoKeisan.IsVertical = True
        Me.lblHojinZeigakuNoKeisan.Location = New System.Drawing.Point(7, 3)
        Me.lblHojinZeigakuNoKeisan.Name = "lblHojinZeigakuNoKeisan"
        Me.lblHojinZeigakuNoKeisan.Size = New System.Drawing.Size(18, 182)
        Me.lblHojinZeigakuNoKeisan.TabIndex = 0
        Me.lblHojinZeigakuNoKeisan.TabStop = False
        Me.lblHojinZeigakuNoKeisan.Text = "法人税額の計算"
        Me.lblHojinZeigakuNoKeisan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNoShuseiNofuZei
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblNoShuseiNofuZei.Appearance = Appearance52
        Me.lblNoShuseiNofuZei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoShuseiNofuZei.Location = New System.Drawing.Point(243, 124)
        Me.lblNoShuseiNofuZei.Name = "lblNoShuseiNofuZei"
        Me.lblNoShuseiNofuZei.Size = New System.Drawing.Size(21, 59)
        Me.lblNoShuseiNofuZei.TabIndex = 24
        Me.lblNoShuseiNofuZei.Text = "57"
        '
        'lblShuseiNofuZei2
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblShuseiNofuZei2.Appearance = Appearance53
        Me.lblShuseiNofuZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShuseiNofuZei2.JustifyFull = True
        Me.lblShuseiNofuZei2.Location = New System.Drawing.Point(34, 153)
        Me.lblShuseiNofuZei2.Name = "lblShuseiNofuZei2"
        Me.lblShuseiNofuZei2.Size = New System.Drawing.Size(209, 17)
        Me.lblShuseiNofuZei2.TabIndex = 21
        Me.lblShuseiNofuZei2.Text = "又は減少する還付請求税額"
        '
        'lblShuseiNofuZei1
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblShuseiNofuZei1.Appearance = Appearance54
        Me.lblShuseiNofuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShuseiNofuZei1.JustifyFull = True
        Me.lblShuseiNofuZei1.Location = New System.Drawing.Point(34, 134)
        Me.lblShuseiNofuZei1.Name = "lblShuseiNofuZei1"
        Me.lblShuseiNofuZei1.Size = New System.Drawing.Size(209, 17)
        Me.lblShuseiNofuZei1.TabIndex = 20
        Me.lblShuseiNofuZei1.Text = "この申告により納付すべき法人税額"
        '
        'lblShuseiKampuGaku
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblShuseiKampuGaku.Appearance = Appearance55
        Me.lblShuseiKampuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiKampuGaku.JustifyFull = True
        Me.lblShuseiKampuGaku.Location = New System.Drawing.Point(66, 84)
        Me.lblShuseiKampuGaku.Name = "lblShuseiKampuGaku"
        Me.lblShuseiKampuGaku.Size = New System.Drawing.Size(174, 17)
        Me.lblShuseiKampuGaku.TabIndex = 15
        Me.lblShuseiKampuGaku.Text = "還付金額"
        '
        'lblShuseiHojinZei
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblShuseiHojinZei.Appearance = Appearance56
        Me.lblShuseiHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiHojinZei.JustifyFull = True
        Me.lblShuseiHojinZei.Location = New System.Drawing.Point(66, 23)
        Me.lblShuseiHojinZei.Name = "lblShuseiHojinZei"
        Me.lblShuseiHojinZei.Size = New System.Drawing.Size(174, 17)
        Me.lblShuseiHojinZei.TabIndex = 12
        Me.lblShuseiHojinZei.Text = "法人税額"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine18.Location = New System.Drawing.Point(33, 2)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine18.TabIndex = 1023
        Me.JalnorexLine18.TabStop = False
        '
        'linSub3Left
        '
        Me.linSub3Left.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.linSub3Left.Location = New System.Drawing.Point(0, 1)
        Me.linSub3Left.Name = "linSub3Left"
        Me.linSub3Left.Size = New System.Drawing.Size(1, 800)
        Me.linSub3Left.TabIndex = 48
        Me.linSub3Left.TabStop = False
        '
        'pnlSub5
        '
        Me.pnlSub5.Controls.Add(Me.JalnorexLine57)
        Me.pnlSub5.Controls.Add(Me.txtChihoKojoRemainderKingaku)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine49)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine50)
        Me.pnlSub5.Controls.Add(Me.lblChihoKojoRemainderKingaku2)
        Me.pnlSub5.Controls.Add(Me.lblChihoKojoRemainderKingaku1)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine51)
        Me.pnlSub5.Controls.Add(Me.txtChihoGaikokuKojoGaku)
        Me.pnlSub5.Controls.Add(Me.txtChihoGaikokuZeiGaku)
        Me.pnlSub5.Controls.Add(Me.lblChihoGaikokuZeiGaku1)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine52)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine53)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine54)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine55)
        Me.pnlSub5.Controls.Add(Me.lblChihoGaikokuZeiGaku2)
        Me.pnlSub5.Controls.Add(Me.JalnorexLine56)
        Me.pnlSub5.Controls.Add(Me.lblNoChihoGaikokuKojoGaku)
        Me.pnlSub5.Controls.Add(Me.lblChihoGaikokuKojoGaku2)
        Me.pnlSub5.Controls.Add(Me.lblChihoGaikokuKojoGaku1)
        Me.pnlSub5.Controls.Add(Me.lblNoChihoGaikokuZeiGaku)
        Me.pnlSub5.Controls.Add(Me.lblNoChihoKojoRemainderKingaku)
        Me.pnlSub5.Controls.Add(Me.lblSub5Title)
        Me.pnlSub5.Location = New System.Drawing.Point(1, 765)
        Me.pnlSub5.Name = "pnlSub5"
        Me.pnlSub5.Size = New System.Drawing.Size(822, 153)
        Me.pnlSub5.TabIndex = 6
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZON
        Me.JalnorexLine57.LineWidth = 2
        Me.JalnorexLine57.Location = New System.Drawing.Point(-1, 151)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine57.TabIndex = 1031
        Me.JalnorexLine57.TabStop = False
        '
        'txtChihoKojoRemainderKingaku
        '
        Me.txtChihoKojoRemainderKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKojoRemainderKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoKojoRemainderKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtChihoKojoRemainderKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoKojoRemainderKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoKojoRemainderKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKojoRemainderKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoKojoRemainderKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoKojoRemainderKingaku.Location = New System.Drawing.Point(679, 78)
        Me.txtChihoKojoRemainderKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoKojoRemainderKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoKojoRemainderKingaku.Name = "txtChihoKojoRemainderKingaku"
        Me.txtChihoKojoRemainderKingaku.ReadOnly = True
        Me.txtChihoKojoRemainderKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoKojoRemainderKingaku.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoKojoRemainderKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKojoRemainderKingaku.TabIndex = 3
        Me.txtChihoKojoRemainderKingaku.TabStop = False
        Me.txtChihoKojoRemainderKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoKojoRemainderKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtChihoKojoRemainderKingaku.Value = Nothing
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine49.Location = New System.Drawing.Point(672, 31)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine49.TabIndex = 1028
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine50.Location = New System.Drawing.Point(653, 31)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine50.TabIndex = 1027
        Me.JalnorexLine50.TabStop = False
        '
        'lblChihoKojoRemainderKingaku2
        '
        Me.lblChihoKojoRemainderKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKojoRemainderKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoKojoRemainderKingaku2.Location = New System.Drawing.Point(490, 97)
        Me.lblChihoKojoRemainderKingaku2.Name = "lblChihoKojoRemainderKingaku2"
        Me.lblChihoKojoRemainderKingaku2.Size = New System.Drawing.Size(98, 17)
        Me.lblChihoKojoRemainderKingaku2.TabIndex = 1026
        Me.lblChihoKojoRemainderKingaku2.Text = "(65) - (66)"
        '
        'lblChihoKojoRemainderKingaku1
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblChihoKojoRemainderKingaku1.Appearance = Appearance57
        Me.lblChihoKojoRemainderKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoKojoRemainderKingaku1.JustifyFull = True
        Me.lblChihoKojoRemainderKingaku1.Location = New System.Drawing.Point(432, 74)
        Me.lblChihoKojoRemainderKingaku1.Name = "lblChihoKojoRemainderKingaku1"
        Me.lblChihoKojoRemainderKingaku1.Size = New System.Drawing.Size(200, 17)
        Me.lblChihoKojoRemainderKingaku1.TabIndex = 1025
        Me.lblChihoKojoRemainderKingaku1.Text = "控除しきれなかった金額"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine51.Location = New System.Drawing.Point(411, 31)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine51.TabIndex = 1024
        Me.JalnorexLine51.TabStop = False
        '
        'txtChihoGaikokuKojoGaku
        '
        Me.txtChihoGaikokuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoGaikokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoGaikokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.PromptText
        Me.txtChihoGaikokuKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoGaikokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoGaikokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoGaikokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoGaikokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoGaikokuKojoGaku.Location = New System.Drawing.Point(269, 112)
        Me.txtChihoGaikokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoGaikokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoGaikokuKojoGaku.Name = "txtChihoGaikokuKojoGaku"
        Me.txtChihoGaikokuKojoGaku.ReadOnly = True
    End Sub


End Class
