Partial Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTokuteiKoyoshaKyuyoShikyuGaku
        '
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"},
            New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TabIndex = 31
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtZenJigyoNendoKyuyoTashaShiharaiGaku
        '
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(490, 230)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Name = "txtZenJigyoNendoKyuyoTashaShiharaiGaku"
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"},
            New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TabIndex = 25
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'txtTekiyoKyuyoTashaShiharaiGaku
        '
        Me.txtTekiyoKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(302, 230)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Name = "txtTekiyoKyuyoTashaShiharaiGaku"
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"},
            New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TabIndex = 18
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 455)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine33.TabIndex = 2267
        Me.JalnorexLine33.TabStop = False
        '
        'lblKoyoshaKyuyoShikyuGaku3
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku3.Appearance = appearance15
        Me.lblKoyoshaKyuyoShikyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGaku3.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuGaku3.Location = New System.Drawing.Point(55, 496)
        Me.lblKoyoshaKyuyoShikyuGaku3.Name = "lblKoyoshaKyuyoShikyuGaku3"
        Me.lblKoyoshaKyuyoShikyuGaku3.Size = New System.Drawing.Size(140, 20)
        Me.lblKoyoshaKyuyoShikyuGaku3.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGaku3.Text = "(17)又は((17)×(18))"
        '
        'lblTekiyoNendoNo
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblTekiyoNendoNo.Appearance = appearance16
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
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoNo.Appearance = appearance17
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
        appearance20.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaShikyu.Appearance = appearance20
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
        appearance21.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikaku.Appearance = appearance21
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
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblTekiyoNendo.Appearance = appearance22
        Me.lblTekiyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoNendo.JustifyFull = True
        Me.lblTekiyoNendo.Location = New System.Drawing.Point(320, 48)
        Me.lblTekiyoNendo.Name = "lblTekiyoNendo"
        Me.lblTekiyoNendo.Size = New System.Drawing.Size(90, 18)
        Me.lblTekiyoNendo.TabIndex = 0
        Me.lblTekiyoNendo.Text = "適用年度"
        '
        'lblZenJigyoNendo
        '
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendo.Appearance = appearance23
        Me.lblZenJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendo.JustifyFull = True
        Me.lblZenJigyoNendo.Location = New System.Drawing.Point(490, 48)
        Me.lblZenJigyoNendo.Name = "lblZenJigyoNendo"
        Me.lblZenJigyoNendo.Size = New System.Drawing.Size(120, 18)
        Me.lblZenJigyoNendo.TabIndex = 0
        Me.lblZenJigyoNendo.Text = "前事業年度"
        '
        'lblTokuteiKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Appearance = appearance24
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
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoRenketsuNo.Appearance = appearance25
        Me.lblJigyoNendoRenketsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoRenketsuNo.Location = New System.Drawing.Point(250, 86)
        Me.lblJigyoNendoRenketsuNo.Name = "lblJigyoNendoRenketsuNo"
        Me.lblJigyoNendoRenketsuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblJigyoNendoRenketsuNo.TabIndex = 0
        Me.lblJigyoNendoRenketsuNo.Text = "13"
        '
        'lblKoyoshaKyuyoShikyuGakuNo
        '
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGakuNo.Appearance = appearance26
        Me.lblKoyoshaKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGakuNo.Location = New System.Drawing.Point(250, 148)
        Me.lblKoyoshaKyuyoShikyuGakuNo.Name = "lblKoyoshaKyuyoShikyuGakuNo"
        Me.lblKoyoshaKyuyoShikyuGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoShikyuGakuNo.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGakuNo.Text = "14"
        '
        'lblKeizokuKoyoshaKingakuNo
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingakuNo.Appearance = appearance37
        Me.lblKeizokuKoyoshaKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKingakuNo.Location = New System.Drawing.Point(250, 210)
        Me.lblKeizokuKoyoshaKingakuNo.Name = "lblKeizokuKoyoshaKingakuNo"
        Me.lblKeizokuKoyoshaKingakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKeizokuKoyoshaKingakuNo.TabIndex = 0
        Me.lblKeizokuKoyoshaKingakuNo.Text = "15"
        '
        'lblJigyoNendoTsukisuNo
        '
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoTsukisuNo.Appearance = appearance38
        Me.lblJigyoNendoTsukisuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTsukisuNo.Location = New System.Drawing.Point(250, 395)
        Me.lblJigyoNendoTsukisuNo.Name = "lblJigyoNendoTsukisuNo"
        Me.lblJigyoNendoTsukisuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblJigyoNendoTsukisuNo.TabIndex = 0
        Me.lblJigyoNendoTsukisuNo.Text = "18"
        '
        'lblKeizokuKoyoshaKyuyoto
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoto.Appearance = appearance39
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
        appearance40.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoRenketsu.Appearance = appearance40
        Me.lblJigyoNendoRenketsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoRenketsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoRenketsu.JustifyFull = True
        Me.lblJigyoNendoRenketsu.JustifyPaddingLeft = 1
        Me.lblJigyoNendoRenketsu.JustifyPaddingRight = 1
        Me.lblJigyoNendoRenketsu.Location = New System.Drawing.Point(52, 86)
        Me.lblJigyoNendoRenketsu.Name = "lblJigyoNendoRenketsu"
        Me.lblJigyoNendoRenketsu.Size = New System.Drawing.Size(146, 60)
        Me.lblJigyoNendoRenketsu.TabIndex = 0
        Me.lblJigyoNendoRenketsu.Text = "事業年度"
        '
        'lblKeizokuKoyoshaKingaku1
        '
        appearance41.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingaku1.Appearance = appearance41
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
        appearance42.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku1.Appearance = appearance42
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
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Appearance = appearance43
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
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Appearance = appearance44
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Location = New System.Drawing.Point(250, 457)
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Name = "lblKoyoshaKyuyoShikyuGakuNo2"
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoShikyuGakuNo2.TabIndex = 0
        Me.lblKoyoshaKyuyoShikyuGakuNo2.Text = "19"
        '
        'lblTokuteiKikan
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikan.Appearance = appearance45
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
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanNo.Appearance = appearance46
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
        appearance47.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku.Appearance = appearance47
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
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_DOWN
        Me.JalnorexLine34.Location = New System.Drawing.Point(269, 84)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(192, 62)
        Me.JalnorexLine34.TabIndex = 2224
        Me.JalnorexLine34.TabStop = False
        Me.JalnorexLine34.Text = "\"
        '
        'lblKoyoshaKyuyoShikyuGaku2
        '
        appearance48.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku2.Appearance = appearance48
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
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Appearance = appearance49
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
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_DOWN
        Me.JalnorexLine38.Location = New System.Drawing.Point(460, 393)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(181, 62)
        Me.JalnorexLine38.TabIndex = 2293
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine38.Text = "\"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_DOWN
        Me.JalnorexLine41.Location = New System.Drawing.Point(269, 393)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(192, 62)
        Me.JalnorexLine41.TabIndex = 2292
        Me.JalnorexLine41.TabStop = False
        Me.JalnorexLine41.Text = "s"
        '
        'lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen
        '
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Appearance = appearance50
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Location = New System.Drawing.Point(796, 459)
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Name = "lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen"
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Text = "円"
        '
        'lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen
        '
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance51.TextHAlignAsString = "Center"
        appearance51.TextVAlignAsString = "Middle"
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Appearance = appearance51
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Location = New System.Drawing.Point(440, 459)
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Name = "lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen"
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Text = "円"
        '
        'lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen
        '
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Appearance = appearance52
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.AutoSize = True
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Location = New System.Drawing.Point(620, 459)
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Name = "lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen"
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Text = "円"
        '
        'pnlTop2
        '
        Me.pnlTop2.Controls.Add(Me.linTop2Left)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcKyuyoGaku1)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcKyuyoGaku2)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcKyuyoGaku3)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaCalcKyuyoGaku)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaShiharaiGakuYen)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKoyoJoseiGakuYen)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine1)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaZenJigyoTsuki2)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaZenJigyoTsuki1)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKoyoJoseiGaku)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaShiharaiGaku1)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaShiharaiGaku2)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaJigyoNendo1)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine5)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaZenJigyoTsukiBunshi)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaZenJigyoTsukiBunbo)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaKoyoJoseiGaku)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaKoyoJoseiGakuSoto)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaShiharaiGakuSoto)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaShiharaiGaku)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine6)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaJigyoNendoNo)
    End Sub

End Class
