Partial Public Class frmHtsB01Jiyo
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を、
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance457 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance461 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance455 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTochiJotoZei322
        '
        Me.txtTochiJotoZei322.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTochiJotoZei322.Size = New System.Drawing.Size(137, 21)
        Me.txtTochiJotoZei322.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZei322.TabIndex = 2
        Me.txtTochiJotoZei322.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTochiJotoZei322.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTochiJotoZei322.Value = Nothing
        '
        'txtTochiJotoZei32
        '
        Me.txtTochiJotoZei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTochiJotoZei32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTochiJotoZei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTochiJotoZei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTochiJotoZei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZei32.Location = New System.Drawing.Point(269, 52)
        Me.txtTochiJotoZei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTochiJotoZei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTochiJotoZei32.Name = "txtTochiJotoZei32"
        Me.txtTochiJotoZei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTochiJotoZei32.Size = New System.Drawing.Size(137, 21)
        Me.txtTochiJotoZei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZei32.TabIndex = 1
        Me.txtTochiJotoZei32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTochiJotoZei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTochiJotoZei32.Value = Nothing
        '
        'lblTochiJotoZei321
        '
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblTochiJotoZei321.Appearance = Appearance193
        Me.lblTochiJotoZei321.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTochiJotoZei321.JustifyFull = True
        Me.lblTochiJotoZei321.Location = New System.Drawing.Point(26, 43)
        Me.lblTochiJotoZei321.Name = "lblTochiJotoZei321"
        Me.lblTochiJotoZei321.Size = New System.Drawing.Size(200, 17)
        Me.lblTochiJotoZei321.TabIndex = 474
        Me.lblTochiJotoZei321.Text = "土地譲渡税額"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 152)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine44.TabIndex = 1018
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(262, 31)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine45.TabIndex = 1019
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 30)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine35.TabIndex = 473
        Me.JalnorexLine35.TabStop = False
        '
        'lblSub4Title
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblSub4Title.Appearance = Appearance40
        Me.lblSub4Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub4Title.Location = New System.Drawing.Point(1, 3)
        Me.lblSub4Title.Name = "lblSub4Title"
        Me.lblSub4Title.Size = New System.Drawing.Size(818, 26)
        Me.lblSub4Title.TabIndex = 471
        Me.lblSub4Title.Text = "土  地  譲  渡  税  額  の  内  訳"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(-2, 91)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(413, 1)
        Me.JalnorexLine42.TabIndex = 476
        Me.JalnorexLine42.TabStop = False
        '
        'lblTochiJotoZei322
        '
        Me.lblTochiJotoZei322.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTochiJotoZei322.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTochiJotoZei322.Location = New System.Drawing.Point(52, 66)
        Me.lblTochiJotoZei322.Name = "lblTochiJotoZei322"
        Me.lblTochiJotoZei322.Size = New System.Drawing.Size(170, 16)
        Me.lblTochiJotoZei322.TabIndex = 475
        Me.lblTochiJotoZei322.Text = "(別表三(二) 「25」)"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(243, 30)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine43.TabIndex = 1017
        Me.JalnorexLine43.TabStop = False
        '
        'lblNoTochiJotoZei322
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblNoTochiJotoZei322.Appearance = Appearance62
        Me.lblNoTochiJotoZei322.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoTochiJotoZei322.Location = New System.Drawing.Point(243, 112)
        Me.lblNoTochiJotoZei322.Name = "lblNoTochiJotoZei322"
        Me.lblNoTochiJotoZei322.Size = New System.Drawing.Size(21, 21)
        Me.lblNoTochiJotoZei322.TabIndex = 1021
        Me.lblNoTochiJotoZei322.Text = "63"
        '
        'lblTochiJotoZei3222
        '
        Me.lblTochiJotoZei3222.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTochiJotoZei3222.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTochiJotoZei3222.Location = New System.Drawing.Point(36, 129)
        Me.lblTochiJotoZei3222.Name = "lblTochiJotoZei3222"
        Me.lblTochiJotoZei3222.Size = New System.Drawing.Size(187, 17)
        Me.lblTochiJotoZei3222.TabIndex = 478
        Me.lblTochiJotoZei3222.Text = "(別表三(二の二) 「26」)"
        '
        'lblTochiJotoZei3221
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblTochiJotoZei3221.Appearance = Appearance36
        Me.lblTochiJotoZei3221.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTochiJotoZei3221.JustifyFull = True
        Me.lblTochiJotoZei3221.Location = New System.Drawing.Point(26, 100)
        Me.lblTochiJotoZei3221.Name = "lblTochiJotoZei3221"
        Me.lblTochiJotoZei3221.Size = New System.Drawing.Size(200, 23)
        Me.lblTochiJotoZei3221.TabIndex = 477
        Me.lblTochiJotoZei3221.Text = "同 上"
        '
        'lblNoTochiJotoZei32
        '
        Appearance195.TextHAlignAsString = "Center"
        Appearance195.TextVAlignAsString = "Middle"
        Me.lblNoTochiJotoZei32.Appearance = Appearance195
        Me.lblNoTochiJotoZei32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoTochiJotoZei32.Location = New System.Drawing.Point(243, 52)
        Me.lblNoTochiJotoZei32.Name = "lblNoTochiJotoZei32"
        Me.lblNoTochiJotoZei32.Size = New System.Drawing.Size(21, 21)
        Me.lblNoTochiJotoZei32.TabIndex = 1020
        Me.lblNoTochiJotoZei32.Text = "62"
        '
        'lblNoTochiJotoZei33
        '
        Appearance455.TextHAlignAsString = "Center"
        Appearance455.TextVAlignAsString = "Middle"
        Me.lblNoTochiJotoZei33.Appearance = Appearance455
        Me.lblNoTochiJotoZei33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoTochiJotoZei33.Location = New System.Drawing.Point(653, 85)
        Me.lblNoTochiJotoZei33.Name = "lblNoTochiJotoZei33"
        Me.lblNoTochiJotoZei33.Size = New System.Drawing.Size(21, 21)
        Me.lblNoTochiJotoZei33.TabIndex = 1029
        Me.lblNoTochiJotoZei33.Text = "64"
        '
        'pnlSub3
        '
        Me.pnlSub3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlSub3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3.Controls.Add(Me.linSub3Right)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine15)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine22)
        Me.pnlSub3.Controls.Add(Me.pnlSub3x2)
        Me.pnlSub3.Controls.Add(Me.lblSub3SotoGaki1)
        Me.pnlSub3.Controls.Add(Me.lblSub3SotoGaki2)
        Me.pnlSub3.Controls.Add(Me.txtShuseiNofuZei)
        Me.pnlSub3.Controls.Add(Me.txtShuseiNofuZeiSoto)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine13)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine14)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine24)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine23)
        Me.pnlSub3.Controls.Add(Me.txtShuseiKampuGakuSoto)
        Me.pnlSub3.Controls.Add(Me.txtShuseiKampuGaku)
        Me.pnlSub3.Controls.Add(Me.txtShuseiHojinZei)
        Me.pnlSub3.Controls.Add(Me.lblNoShuseiKampuGaku)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine19)
        Me.pnlSub3.Controls.Add(Me.lblNoShuseiHojinZei)
        Me.pnlSub3.Controls.Add(Me.lblKonoShinkokuMae1)
        Me.pnlSub3.Controls.Add(Me.lblHojinZeigakuNoKeisan)
        Me.pnlSub3.Controls.Add(Me.lblNoShuseiNofuZei)
        Me.pnlSub3.Controls.Add(Me.lblShuseiNofuZei2)
        Me.pnlSub3.Controls.Add(Me.lblShuseiNofuZei1)
        Me.pnlSub3.Controls.Add(Me.lblShuseiKampuGaku)
        Me.pnlSub3.Controls.Add(Me.lblShuseiHojinZei)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine18)
        Me.pnlSub3.Controls.Add(Me.linSub3Left)
        Me.pnlSub3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub3.Location = New System.Drawing.Point(1, 430)
        Me.pnlSub3.Name = "pnlSub3"
        Me.pnlSub3.Size = New System.Drawing.Size(822, 183)
        Me.pnlSub3.TabIndex = 4
        '
        'linSub3Right
        '
        Me.linSub3Right.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linSub3Right.Location = New System.Drawing.Point(822, 1)
        Me.linSub3Right.Name = "linSub3Right"
        Me.linSub3Right.Size = New System.Drawing.Size(1, 488)
        Me.linSub3Right.TabIndex = 51
        Me.linSub3Right.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(411, 1)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine15.TabIndex = 1021
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine22.TabIndex = 49
        Me.JalnorexLine22.TabStop = False
        '
        'pnlSub3x2
        '
        Me.pnlSub3x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x2.Controls.Add(Me.txtChihoShuseiNofuZeiJiyo)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine38)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine25)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoHojinZeigakuNoKeisan)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine26)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine5)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine11)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine37)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine36)
        Me.pnlSub3x2.Controls.Add(Me.txtChihoShuseiKampuJiyo)
        Me.pnlSub3x2.Controls.Add(Me.txtChihoShuseiChukanKampuJiyo)
        Me.pnlSub3x2.Controls.Add(Me.txtChihoShuseiKakuteiHojinZeiJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblKonoShinkokuMae3)
        Me.pnlSub3x2.Controls.Add(Me.lblNoChihoShuseiNofuZeiJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblNoChihoShuseiKampuJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblNoChihoShuseiChukanKampuJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblNoChihoShuseiKakuteiHojinZeiJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoShuseiKampuJiyo2)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoShuseiChukanKampuJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoShuseiKakuteiHojinZeiJiyo)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoShuseiKampuJiyo1)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoShuseiNofuZeiJiyo2)
        Me.pnlSub3x2.Controls.Add(Me.lblChihoShuseiNofuZeiJiyo1)
        Me.pnlSub3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub3x2.Location = New System.Drawing.Point(411, 0)
        Me.pnlSub3x2.Name = "pnlSub3x2"
        Me.pnlSub3x2.Size = New System.Drawing.Size(411, 183)
        Me.pnlSub3x2.TabIndex = 6
        '
        'txtChihoShuseiNofuZeiJiyo
        '
        Me.txtChihoShuseiNofuZeiJiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShuseiNofuZeiJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShuseiNofuZeiJiyo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoShuseiNofuZeiJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiNofuZeiJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiNofuZeiJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiNofuZeiJiyo.Location = New System.Drawing.Point(268, 143)
        Me.txtChihoShuseiNofuZeiJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoShuseiNofuZeiJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoShuseiNofuZeiJiyo.Name = "txtChihoShuseiNofuZeiJiyo"
        Me.txtChihoShuseiNofuZeiJiyo.ReadOnly = True
        Me.txtChihoShuseiNofuZeiJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoShuseiNofuZeiJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoShuseiNofuZeiJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiNofuZeiJiyo.TabIndex = 4
        Me.txtChihoShuseiNofuZeiJiyo.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(32, 123)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(379, 1)
        Me.JalnorexLine38.TabIndex = 1314
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(63, 1)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine25.TabIndex = 1313
        Me.JalnorexLine25.TabStop = False
        '
        'lblChihoHojinZeigakuNoKeisan
        '
        Me.lblChihoHojinZeigakuNoKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoHojinZeigakuNoKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinZeigakuNoKeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoHojinZeigakuNoKeisan.IsVertical = True
        Me.lblChihoHojinZeigakuNoKeisan.Location = New System.Drawing.Point(6, 2)
        Me.lblChihoHojinZeigakuNoKeisan.Name = "lblChihoHojinZeigakuNoKeisan"
        Me.lblChihoHojinZeigakuNoKeisan.Size = New System.Drawing.Size(18, 180)
        Me.lblChihoHojinZeigakuNoKeisan.TabIndex = 0
        Me.lblChihoHojinZeigakuNoKeisan.TabStop = False
        Me.lblChihoHojinZeigakuNoKeisan.Text = "地方法人税額の計算"
        Me.lblChihoHojinZeigakuNoKeisan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(32, 1)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine26.TabIndex = 1312
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(261, 1)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine5.TabIndex = 1305
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(242, 1)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine11.TabIndex = 1306
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(63, 82)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(348, 1)
        Me.JalnorexLine37.TabIndex = 1310
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(63, 41)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(348, 1)
        Me.JalnorexLine36.TabIndex = 1311
        Me.JalnorexLine36.TabStop = False
        '
        'txtChihoShuseiKampuJiyo
        '
        Me.txtChihoShuseiKampuJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShuseiKampuJiyo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoShuseiKampuJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiKampuJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiKampuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShuseiKampuJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiKampuJiyo.Location = New System.Drawing.Point(268, 92)
        Me.txtChihoShuseiKampuJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoShuseiKampuJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoShuseiKampuJiyo.Name = "txtChihoShuseiKampuJiyo"
        Me.txtChihoShuseiKampuJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoShuseiKampuJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoShuseiKampuJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiKampuJiyo.TabIndex = 3
        Me.txtChihoShuseiKampuJiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoShuseiKampuJiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoShuseiKampuJiyo.Value = Nothing
        '
        'txtChihoShuseiChukanKampuJiyo
        '
        Me.txtChihoShuseiChukanKampuJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShuseiChukanKampuJiyo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoShuseiChukanKampuJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiChukanKampuJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiChukanKampuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShuseiChukanKampuJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiChukanKampuJiyo.Location = New System.Drawing.Point(268, 51)
        Me.txtChihoShuseiChukanKampuJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoShuseiChukanKampuJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoShuseiChukanKampuJiyo.Name = "txtChihoShuseiChukanKampuJiyo"
        Me.txtChihoShuseiChukanKampuJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoShuseiChukanKampuJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoShuseiChukanKampuJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiChukanKampuJiyo.TabIndex = 2
        Me.txtChihoShuseiChukanKampuJiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoShuseiChukanKampuJiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoShuseiChukanKampuJiyo.Value = Nothing
        '
        'txtChihoShuseiKakuteiHojinZeiJiyo
        '
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Location = New System.Drawing.Point(268, 11)
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Name = "txtChihoShuseiKakuteiHojinZeiJiyo"
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.TabIndex = 1
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoShuseiKakuteiHojinZeiJiyo.Value = Nothing
        '
        'lblKonoShinkokuMae3
        '
        Me.lblKonoShinkokuMae3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKonoShinkokuMae3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKonoShinkokuMae3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKonoShinkokuMae3.IsVertical = True
        Me.lblKonoShinkokuMae3.Location = New System.Drawing.Point(38, 1)
        Me.lblKonoShinkokuMae3.Name = "lblKonoShinkokuMae3"
        Me.lblKonoShinkokuMae3.Size = New System.Drawing.Size(18, 122)
        Me.lblKonoShinkokuMae3.TabIndex = 1
        Me.lblKonoShinkokuMae3.TabStop = False
        Me.lblKonoShinkokuMae3.Text = "この申告前の"
        Me.lblKonoShinkokuMae3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNoChihoShuseiNofuZeiJiyo
        '
        Appearance457.TextHAlignAsString = "Center"
        Appearance457.TextVAlignAsString = "Middle"
        Me.lblNoChihoShuseiNofuZeiJiyo.Appearance = Appearance457
        Me.lblNoChihoShuseiNofuZeiJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoShuseiNofuZeiJiyo.Location = New System.Drawing.Point(242, 124)
        Me.lblNoChihoShuseiNofuZeiJiyo.Name = "lblNoChihoShuseiNofuZeiJiyo"
        Me.lblNoChihoShuseiNofuZeiJiyo.Size = New System.Drawing.Size(21, 59)
        Me.lblNoChihoShuseiNofuZeiJiyo.TabIndex = 29
        Me.lblNoChihoShuseiNofuZeiJiyo.Text = "61"
        '
        'lblNoChihoShuseiKampuJiyo
        '
        Appearance210.TextHAlignAsString = "Center"
        Appearance210.TextVAlignAsString = "Middle"
        Me.lblNoChihoShuseiKampuJiyo.Appearance = Appearance210
        Me.lblNoChihoShuseiKampuJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoShuseiKampuJiyo.Location = New System.Drawing.Point(242, 83)
        Me.lblNoChihoShuseiKampuJiyo.Name = "lblNoChihoShuseiKampuJiyo"
        Me.lblNoChihoShuseiKampuJiyo.Size = New System.Drawing.Size(21, 39)
        Me.lblNoChihoShuseiKampuJiyo.TabIndex = 23
        Me.lblNoChihoShuseiKampuJiyo.Text = "60"
        '
        'lblNoChihoShuseiChukanKampuJiyo
        '
        Appearance461.TextHAlignAsString = "Center"
        Appearance461.TextVAlignAsString = "Middle"
        Me.lblNoChihoShuseiChukanKampuJiyo.Appearance = Appearance461
        Me.lblNoChihoShuseiChukanKampuJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoShuseiChukanKampuJiyo.Location = New System.Drawing.Point(242, 42)
        Me.lblNoChihoShuseiChukanKampuJiyo.Name = "lblNoChihoShuseiChukanKampuJiyo"
        Me.lblNoChihoShuseiChukanKampuJiyo.Size = New System.Drawing.Size(21, 39)
        Me.lblNoChihoShuseiChukanKampuJiyo.TabIndex = 19
        Me.lblNoChihoShuseiChukanKampuJiyo.Text = "59"
        '
        'lblNoChihoShuseiKakuteiHojinZeiJiyo
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.Appearance = Appearance41
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.Location = New System.Drawing.Point(242, 2)
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.Name = "lblNoChihoShuseiKakuteiHojinZeiJiyo"
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.Size = New System.Drawing.Size(21, 39)
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.TabIndex = 16
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo.Text = "58"
        '
        'lblChihoShuseiKampuJiyo2
        '
        Me.lblChihoShuseiKampuJiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShuseiKampuJiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiKampuJiyo2.JustifyFull = True
        Me.lblChihoShuseiKampuJiyo2.Location = New System.Drawing.Point(63, 104)
        Me.lblChihoShuseiKampuJiyo2.Name = "lblChihoShuseiKampuJiyo2"
        Me.lblChihoShuseiKampuJiyo2.Size = New System.Drawing.Size(174, 17)
        Me.lblChihoShuseiKampuJiyo2.TabIndex = 22
        Me.lblChihoShuseiKampuJiyo2.Text = "還付金額"
        '
        'lblChihoShuseiChukanKampuJiyo
        '
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblChihoShuseiChukanKampuJiyo.Appearance = Appearance120
        Me.lblChihoShuseiChukanKampuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiChukanKampuJiyo.JustifyFull = True
        Me.lblChihoShuseiChukanKampuJiyo.Location = New System.Drawing.Point(64, 53)
        Me.lblChihoShuseiChukanKampuJiyo.Name = "lblChihoShuseiChukanKampuJiyo"
    End Sub

End Class
