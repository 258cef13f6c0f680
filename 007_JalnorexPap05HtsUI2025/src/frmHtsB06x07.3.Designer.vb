Partial Public Class frmHtsB06x07
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Name = "txtTokuteiKoyoshaKyuyoShikyuGaku"
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TabIndex = 32
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtZenJigyoNendoKyuyoTashaShiharaiGaku
        '
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(490, 230)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Name = "txtZenJigyoNendoKyuyoTashaShiharaiGaku"
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TabIndex = 26
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'txtTekiyoKyuyoTashaShiharaiGaku
        '
        Me.txtTekiyoKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(302, 230)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Name = "txtTekiyoKyuyoTashaShiharaiGaku"
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TabIndex = 19
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 455)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine23.TabIndex = 2267
        Me.JalnorexLine23.TabStop = False
        '
        'lblKoyoshaKyuyoShikyuGaku3
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku3.Appearance = Appearance29
        Me.lblKoyoshaKyuyoShikyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGaku3.Location = New System.Drawing.Point(2, 496)
        Me.lblKoyoshaKyuyoShikyuGaku3.Name = "lblKoyoshaKyuyoShikyuGaku3"
        Me.lblKoyoshaKyuyoShikyuGaku3.Size = New System.Drawing.Size(246, 20)
        Me.lblKoyoshaKyuyoShikyuGaku3.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGaku3.Text = "(21)又は((21)×(22))"
        '
        'lblTekiyoNendoNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblTekiyoNendoNo.Appearance = Appearance30
        Me.lblTekiyoNendoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoNendoNo.Location = New System.Drawing.Point(274, 68)
        Me.lblTekiyoNendoNo.Name = "lblTekiyoNendoNo"
        Me.lblTekiyoNendoNo.Size = New System.Drawing.Size(182, 16)
        Me.lblTekiyoNendoNo.TabIndex = 0
        Me.lblTekiyoNendoNo.Text = "①"
        '
        'lblZenJigyoNendoNo
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoNo.Appearance = Appearance31
        Me.lblZenJigyoNendoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoNo.Location = New System.Drawing.Point(464, 68)
        Me.lblZenJigyoNendoNo.Name = "lblZenJigyoNendoNo"
        Me.lblZenJigyoNendoNo.Size = New System.Drawing.Size(172, 16)
        Me.lblZenJigyoNendoNo.TabIndex = 0
        Me.lblZenJigyoNendoNo.Text = "②"
        '
        'lblKeizokuKoyoshaShikyu
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaShikyu.Appearance = Appearance32
        Me.lblKeizokuKoyoshaShikyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaShikyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaShikyu.JustifyFull = True
        Me.lblKeizokuKoyoshaShikyu.Location = New System.Drawing.Point(274, 28)
        Me.lblKeizokuKoyoshaShikyu.Name = "lblKeizokuKoyoshaShikyu"
        Me.lblKeizokuKoyoshaShikyu.Size = New System.Drawing.Size(186, 18)
        Me.lblKeizokuKoyoshaShikyu.TabIndex = 0
        Me.lblKeizokuKoyoshaShikyu.Text = "継続雇用者給与等支給額の計算"
        '
        'lblKeizokuKoyoshaHikaku
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikaku.Appearance = Appearance33
        Me.lblKeizokuKoyoshaHikaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikaku.JustifyFull = True
        Me.lblKeizokuKoyoshaHikaku.JustifyPaddingLeft = 5
        Me.lblKeizokuKoyoshaHikaku.JustifyPaddingRight = 5
        Me.lblKeizokuKoyoshaHikaku.Location = New System.Drawing.Point(467, 28)
        Me.lblKeizokuKoyoshaHikaku.Name = "lblKeizokuKoyoshaHikaku"
        Me.lblKeizokuKoyoshaHikaku.Size = New System.Drawing.Size(346, 18)
        Me.lblKeizokuKoyoshaHikaku.TabIndex = 0
        Me.lblKeizokuKoyoshaHikaku.Text = "継続雇用者比較給与等支給額の計算"
        '
        'lblTekiyoNendo
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblTekiyoNendo.Appearance = Appearance34
        Me.lblTekiyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoNendo.Location = New System.Drawing.Point(274, 48)
        Me.lblTekiyoNendo.Name = "lblTekiyoNendo"
        Me.lblTekiyoNendo.Size = New System.Drawing.Size(182, 18)
        Me.lblTekiyoNendo.TabIndex = 0
        Me.lblTekiyoNendo.Text = "当　期"
        '
        'lblZenJigyoNendo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendo.Appearance = Appearance35
        Me.lblZenJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendo.Location = New System.Drawing.Point(464, 48)
        Me.lblZenJigyoNendo.Name = "lblZenJigyoNendo"
        Me.lblZenJigyoNendo.Size = New System.Drawing.Size(172, 18)
        Me.lblZenJigyoNendo.TabIndex = 0
        Me.lblZenJigyoNendo.Text = "前　事　業　年　度"
        '
        'lblTokuteiKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance36
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(796, 150)
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Name = "lblTokuteiKoyoshaKyuyoShikyuGakuYen"
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'lblJigyoNendoRenketsuNo
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoRenketsuNo.Appearance = Appearance37
        Me.lblJigyoNendoRenketsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoRenketsuNo.Location = New System.Drawing.Point(250, 86)
        Me.lblJigyoNendoRenketsuNo.Name = "lblJigyoNendoRenketsuNo"
        Me.lblJigyoNendoRenketsuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblJigyoNendoRenketsuNo.TabIndex = 0
        Me.lblJigyoNendoRenketsuNo.Text = "17"
        '
        'lblKoyoshaKyuyoShikyuGakuNo
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGakuNo.Appearance = Appearance38
        Me.lblKoyoshaKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGakuNo.Location = New System.Drawing.Point(250, 148)
        Me.lblKoyoshaKyuyoShikyuGakuNo.Name = "lblKoyoshaKyuyoShikyuGakuNo"
        Me.lblKoyoshaKyuyoShikyuGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoShikyuGakuNo.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGakuNo.Text = "18"
        '
        'lblKeizokuKoyoshaKingakuNo
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingakuNo.Appearance = Appearance39
        Me.lblKeizokuKoyoshaKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKingakuNo.Location = New System.Drawing.Point(250, 210)
        Me.lblKeizokuKoyoshaKingakuNo.Name = "lblKeizokuKoyoshaKingakuNo"
        Me.lblKeizokuKoyoshaKingakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKeizokuKoyoshaKingakuNo.TabIndex = 0
        Me.lblKeizokuKoyoshaKingakuNo.Text = "19"
        '
        'lblJigyoNendoTsukisuNo
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoTsukisuNo.Appearance = Appearance40
        Me.lblJigyoNendoTsukisuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTsukisuNo.Location = New System.Drawing.Point(250, 395)
        Me.lblJigyoNendoTsukisuNo.Name = "lblJigyoNendoTsukisuNo"
        Me.lblJigyoNendoTsukisuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblJigyoNendoTsukisuNo.TabIndex = 0
        Me.lblJigyoNendoTsukisuNo.Text = "22"
        '
        'lblKeizokuKoyoshaKyuyoto
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoto.Appearance = Appearance41
        Me.lblKeizokuKoyoshaKyuyoto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoto.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoto.JustifyPaddingLeft = 100
        Me.lblKeizokuKoyoshaKyuyoto.JustifyPaddingRight = 100
        Me.lblKeizokuKoyoshaKyuyoto.Location = New System.Drawing.Point(2, 2)
        Me.lblKeizokuKoyoshaKyuyoto.Name = "lblKeizokuKoyoshaKyuyoto"
        Me.lblKeizokuKoyoshaKyuyoto.Size = New System.Drawing.Size(816, 24)
        Me.lblKeizokuKoyoshaKyuyoto.TabIndex = 0
        Me.lblKeizokuKoyoshaKyuyoto.Text = "継続雇用者給与等支給額及び継続雇用者比較給与等支給額の計算"
        '
        'lblJigyoNendoRenketsu
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoRenketsu.Appearance = Appearance42
        Me.lblJigyoNendoRenketsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoRenketsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoRenketsu.JustifyFull = True
        Me.lblJigyoNendoRenketsu.JustifyPaddingLeft = 1
        Me.lblJigyoNendoRenketsu.JustifyPaddingRight = 1
        Me.lblJigyoNendoRenketsu.Location = New System.Drawing.Point(2, 86)
        Me.lblJigyoNendoRenketsu.Name = "lblJigyoNendoRenketsu"
        Me.lblJigyoNendoRenketsu.Size = New System.Drawing.Size(246, 60)
        Me.lblJigyoNendoRenketsu.TabIndex = 0
        Me.lblJigyoNendoRenketsu.Text = "事業年度等"
        '
        'lblKeizokuKoyoshaKingaku1
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingaku1.Appearance = Appearance43
        Me.lblKeizokuKoyoshaKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKingaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaKingaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKingaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKingaku1.Location = New System.Drawing.Point(2, 218)
        Me.lblKeizokuKoyoshaKingaku1.Name = "lblKeizokuKoyoshaKingaku1"
        Me.lblKeizokuKoyoshaKingaku1.Size = New System.Drawing.Size(246, 28)
        Me.lblKeizokuKoyoshaKingaku1.TabIndex = 0
        Me.lblKeizokuKoyoshaKingaku1.Text = "同上の給与等に充てるため他の者から支払"
        '
        'lblKoyoshaKyuyoShikyuGaku1
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku1.Appearance = Appearance44
        Me.lblKoyoshaKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuGaku1.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoShikyuGaku1.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoShikyuGaku1.Location = New System.Drawing.Point(2, 457)
        Me.lblKoyoshaKyuyoShikyuGaku1.Name = "lblKoyoshaKyuyoShikyuGaku1"
        Me.lblKoyoshaKyuyoShikyuGaku1.Size = New System.Drawing.Size(246, 20)
        Me.lblKoyoshaKyuyoShikyuGaku1.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGaku1.Text = "継続雇用者給与等支給額及び"
        '
        'lblTekiyoKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance45
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(440, 150)
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Name = "lblTekiyoKoyoshaKyuyoShikyuGakuYen"
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'lblKoyoshaKyuyoShikyuGakuNo2
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Appearance = Appearance46
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Location = New System.Drawing.Point(250, 457)
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Name = "lblKoyoshaKyuyoShikyuGakuNo2"
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoShikyuGakuNo2.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Text = "23"
        '
        'lblTokuteiKikan
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikan.Appearance = Appearance47
        Me.lblTokuteiKikan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikan.JustifyFull = True
        Me.lblTokuteiKikan.Location = New System.Drawing.Point(644, 48)
        Me.lblTokuteiKikan.Name = "lblTokuteiKikan"
        Me.lblTokuteiKikan.Size = New System.Drawing.Size(172, 18)
        Me.lblTokuteiKikan.TabIndex = 2281
        Me.lblTokuteiKikan.Text = "前一年事業年度特定期間"
        '
        'lblTokuteiKikanNo
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanNo.Appearance = Appearance48
        Me.lblTokuteiKikanNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanNo.Location = New System.Drawing.Point(644, 68)
        Me.lblTokuteiKikanNo.Name = "lblTokuteiKikanNo"
        Me.lblTokuteiKikanNo.Size = New System.Drawing.Size(172, 16)
        Me.lblTokuteiKikanNo.TabIndex = 2283
        Me.lblTokuteiKikanNo.Text = "③"
        '
        'lblKoyoshaKyuyoShikyuGaku
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku.Appearance = Appearance49
        Me.lblKoyoshaKyuyoShikyuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGaku.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuGaku.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoShikyuGaku.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(2, 148)
        Me.lblKoyoshaKyuyoShikyuGaku.Name = "lblKoyoshaKyuyoShikyuGaku"
        Me.lblKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(246, 60)
        Me.lblKoyoshaKyuyoShikyuGaku.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGaku.Text = "継続雇用者に対する給与等の支給額"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slash
        Me.JalnorexLine33.Location = New System.Drawing.Point(271, 86)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(189, 60)
        Me.JalnorexLine33.TabIndex = 2224
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine33.Text = "\"
        '
        'lblKoyoshaKyuyoShikyuGaku2
        '
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku2.Appearance = Appearance50
        Me.lblKoyoshaKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGaku2.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuGaku2.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoShikyuGaku2.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoShikyuGaku2.Location = New System.Drawing.Point(2, 477)
        Me.lblKoyoshaKyuyoShikyuGaku2.Name = "lblKoyoshaKyuyoShikyuGaku2"
        Me.lblKoyoshaKyuyoShikyuGaku2.Size = New System.Drawing.Size(246, 20)
        Me.lblKoyoshaKyuyoShikyuGaku2.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGaku2.Text = "継続雇用者比較給与等支給額"
        '
        'lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance51
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(620, 150)
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Name = "lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen"
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slash
        Me.JalnorexLine38.Location = New System.Drawing.Point(460, 393)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(181, 62)
        Me.JalnorexLine38.TabIndex = 2293
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine38.Text = "\"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slash
        Me.JalnorexLine37.Location = New System.Drawing.Point(270, 393)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(189, 62)
        Me.JalnorexLine37.TabIndex = 2292
        Me.JalnorexLine37.TabStop = False
        Me.JalnorexLine37.Text = "s"
        '
        'lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen
        '
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Appearance = Appearance52
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Location = New System.Drawing.Point(796, 459)
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Name = "lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen"
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Text = "円"
        '
        'lblTokubetsuShokyakuJumbikinTsumitateGakuNo
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.Appearance = Appearance53
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.Location = New System.Drawing.Point(232, 607)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.Name = "lblTokubetsuShokyakuJumbikinTsumitateGakuNo"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.TabIndex = 2312
        Me.lblTokubetsuShokyakuJumbikinTsumitateGakuNo.Text = "25"
        '
        'lblSonEkiGenkaShokyakuhiNo
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblSonEkiGenkaShokyakuhiNo.Appearance = Appearance54
        Me.lblSonEkiGenkaShokyakuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonEkiGenkaShokyakuhiNo.Location = New System.Drawing.Point(232, 545)
        Me.lblSonEkiGenkaShokyakuhiNo.Name = "lblSonEkiGenkaShokyakuhiNo"
        Me.lblSonEkiGenkaShokyakuhiNo.Size = New System.Drawing.Size(20, 60)
        Me.lblSonEkiGenkaShokyakuhiNo.TabIndex = 2311
        Me.lblSonEkiGenkaShokyakuhiNo.Text = "24"
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.txtTokuteizeigakuKojoKiteiTekiyoHantei)
        Me.pnlTop.Controls.Add(Me.JalnorexLine46)
        Me.pnlTop.Controls.Add(Me.JalnorexLine59)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei26)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei25)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei24)
        Me.pnlTop.Controls.Add(Me.txtSangyoKyosoSpecialKojoHantei2)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei2No)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei23)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei22)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei21)
        Me.pnlTop.Controls.Add(Me.JalnorexLine52)
        Me.pnlTop.Controls.Add(Me.JalnorexLine56)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYoken4)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYoken3)
        Me.pnlTop.Controls.Add(Me.JalnorexLine55)
        Me.pnlTop.Controls.Add(Me.JalnorexLine41)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYoken2)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine10)
        Me.pnlTop.Controls.Add(Me.JalnorexLine29)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYokenTitle2)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYokenTitle1)
        Me.pnlTop.Controls.Add(Me.txtKokunaisetsubiTekiyoYoken)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYoken)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHantei)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubiTekiyoYokenNo)
        Me.pnlTop.Controls.Add(Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei13)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei12)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken24)
        Me.pnlTop.Controls.Add(Me.JalnorexLine26)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYokenTitle2)
    End Sub
End Class
