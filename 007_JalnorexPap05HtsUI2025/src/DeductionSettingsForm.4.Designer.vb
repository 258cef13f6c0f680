Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TabIndex = 16
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDotted
        Me.JalnorexLine106.Location = New System.Drawing.Point(270, 66)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(550, 1)
        Me.JalnorexLine106.TabIndex = 2258
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDotted
        Me.JalnorexLine107.Location = New System.Drawing.Point(270, 46)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(550, 1)
        Me.JalnorexLine107.TabIndex = 2259
        Me.JalnorexLine107.TabStop = False
        '
        'txtTokuteiKoyoshaKyuyoShikyuGaku
        '
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 168)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Name = "txtTokuteiKoyoshaKyuyoShikyuGaku"
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TabIndex = 15
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtZenJigyoNendoKyuyoTashaShiharaiGaku
        '
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(490, 230)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Name = "txtZenJigyoNendoKyuyoTashaShiharaiGaku"
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TabIndex = 9
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'txtTekiyoKyuyoTashaShiharaiGaku
        '
        Me.txtTekiyoKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(302, 230)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Name = "txtTekiyoKyuyoTashaShiharaiGaku"
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TabIndex = 2
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTekiyoKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDotted
        Me.JalnorexLine108.Location = New System.Drawing.Point(0, 455)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine108.TabIndex = 2267
        Me.JalnorexLine108.TabStop = False
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Appearance = Appearance2
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Location = New System.Drawing.Point(2, 496)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Size = New System.Drawing.Size(246, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.TabIndex = 0
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Text = "   又は(   ×   )"
        '
        'lblTekiyoNendoNo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblTekiyoNendoNo.Appearance = Appearance44
        Me.lblTekiyoNendoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoNendoNo.Location = New System.Drawing.Point(274, 68)
        Me.lblTekiyoNendoNo.Name = "lblTekiyoNendoNo"
        Me.lblTekiyoNendoNo.Size = New System.Drawing.Size(182, 16)
        Me.lblTekiyoNendoNo.TabIndex = 0
        Me.lblTekiyoNendoNo.Text = "1"
        '
        'lblZenJigyoNendoNo
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoNo.Appearance = Appearance45
        Me.lblZenJigyoNendoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoNo.Location = New System.Drawing.Point(464, 68)
        Me.lblZenJigyoNendoNo.Name = "lblZenJigyoNendoNo"
        Me.lblZenJigyoNendoNo.Size = New System.Drawing.Size(172, 16)
        Me.lblZenJigyoNendoNo.TabIndex = 0
        Me.lblZenJigyoNendoNo.Text = "2"
        '
        'lblKeizokuKoyoshaShikyu
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaShikyu.Appearance = Appearance85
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
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikaku.Appearance = Appearance77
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
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTekiyoNendo.Appearance = Appearance5
        Me.lblTekiyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoNendo.JustifyFull = True
        Me.lblTekiyoNendo.Location = New System.Drawing.Point(274, 48)
        Me.lblTekiyoNendo.Name = "lblTekiyoNendo"
        Me.lblTekiyoNendo.Size = New System.Drawing.Size(182, 18)
        Me.lblTekiyoNendo.TabIndex = 0
        Me.lblTekiyoNendo.Text = "適用年度"
        '
        'lblZenJigyoNendo
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendo.Appearance = Appearance100
        Me.lblZenJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendo.JustifyFull = True
        Me.lblZenJigyoNendo.Location = New System.Drawing.Point(464, 48)
        Me.lblZenJigyoNendo.Name = "lblZenJigyoNendo"
        Me.lblZenJigyoNendo.Size = New System.Drawing.Size(172, 18)
        Me.lblZenJigyoNendo.TabIndex = 0
        Me.lblZenJigyoNendo.Text = "前事業年度等"
        '
        'lblTokuteiKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance8
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(796, 150)
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Name = "lblTokuteiKoyoshaKyuyoShikyuGakuYen"
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'lblKeizokuKoyoshaKyuyoto
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoto.Appearance = Appearance9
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
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoRenketsu.Appearance = Appearance17
        Me.lblJigyoNendoRenketsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoRenketsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoRenketsu.JustifyFull = True
        Me.lblJigyoNendoRenketsu.JustifyPaddingLeft = 1
        Me.lblJigyoNendoRenketsu.JustifyPaddingRight = 1
        Me.lblJigyoNendoRenketsu.Location = New System.Drawing.Point(71, 86)
        Me.lblJigyoNendoRenketsu.Name = "lblJigyoNendoRenketsu"
        Me.lblJigyoNendoRenketsu.Size = New System.Drawing.Size(112, 60)
        Me.lblJigyoNendoRenketsu.TabIndex = 0
        Me.lblJigyoNendoRenketsu.Text = "事業年度等"
        '
        'lblKeizokuKoyoshaKingaku1
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingaku1.Appearance = Appearance62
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
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Appearance = Appearance19
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Location = New System.Drawing.Point(2, 457)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Size = New System.Drawing.Size(246, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.TabIndex = 0
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Text = "継続雇用者給与等支給額及び"
        '
        'lblTekiyoKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance20
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(440, 150)
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Name = "lblTekiyoKoyoshaKyuyoShikyuGakuYen"
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'lblTokuteiKikan
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikan.Appearance = Appearance21
        Me.lblTokuteiKikan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikan.JustifyFull = True
        Me.lblTokuteiKikan.Location = New System.Drawing.Point(644, 48)
        Me.lblTokuteiKikan.Name = "lblTokuteiKikan"
        Me.lblTokuteiKikan.Size = New System.Drawing.Size(172, 18)
        Me.lblTokuteiKikan.TabIndex = 2281
        Me.lblTokuteiKikan.Text = "前一年事業年度特定期間等"
        '
        'lblTokuteiKikanNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanNo.Appearance = Appearance1
        Me.lblTokuteiKikanNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanNo.Location = New System.Drawing.Point(644, 68)
        Me.lblTokuteiKikanNo.Name = "lblTokuteiKikanNo"
        Me.lblTokuteiKikanNo.Size = New System.Drawing.Size(172, 16)
        Me.lblTokuteiKikanNo.TabIndex = 2283
        Me.lblTokuteiKikanNo.Text = "3"
        '
        'lblKoyoshaKyuyoShikyuGaku
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuGaku.Appearance = Appearance22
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
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalCenteredVertical
        Me.JalnorexLine109.Location = New System.Drawing.Point(271, 86)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(189, 60)
        Me.JalnorexLine109.TabIndex = 2224
        Me.JalnorexLine109.TabStop = False
        Me.JalnorexLine109.Text = "\"
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Appearance = Appearance25
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.JustifyFull = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Location = New System.Drawing.Point(2, 477)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Size = New System.Drawing.Size(246, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.TabIndex = 0
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Text = "継続雇用者比較給与等支給額"
        '
        'lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen
        '
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Appearance = Appearance23
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.AutoSize = True
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Location = New System.Drawing.Point(620, 150)
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Name = "lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen"
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen.Text = "円"
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalCenteredVertical
        Me.JalnorexLine110.Location = New System.Drawing.Point(460, 393)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(181, 62)
        Me.JalnorexLine110.TabIndex = 2293
        Me.JalnorexLine110.TabStop = False
        Me.JalnorexLine110.Text = "\"
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalCenteredVertical
        Me.JalnorexLine111.Location = New System.Drawing.Point(270, 393)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(189, 62)
        Me.JalnorexLine111.TabIndex = 2292
        Me.JalnorexLine111.TabStop = False
        Me.JalnorexLine111.Text = "s"
        '
        'lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen
        '
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Appearance = Appearance24
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.AutoSize = True
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Location = New System.Drawing.Point(796, 459)
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Name = "lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen"
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.TabIndex = 0
        Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen.Text = "円"
        '
        'pnlMiddle4
        '
        Me.pnlMiddle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuJigyoTsukisu4)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuJigyoNendoNo)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGaku5)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGaku4)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGaku3)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku6)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku5)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku4)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku3)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGakuNo)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoAnteiJoseiKingaku2)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKokunaiKyuyoShikyuGakuNo)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuJigyoTsukisuNo)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoAnteiJoseiKingakuNo)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKyuyoShiharaiKinGakuNo)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKyuyoShiharaiKinGaku2)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku1)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGaku1)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGaku2)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku2)
        Me.pnlMiddle4.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoGaku6)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGaku7)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKoyoshaKyuyoGaku)
        Me.pnlMiddle4.Controls.Add(Me.txtKeizokuKoyoshaHikakuKyuyoGaku)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKokunaiKyuyoShiharaiGakuYen)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKyuyoShiharaiKinGakuYen)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoAnteiJoseiKingakuYen)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine19)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuJigyoTsukisu2)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuJigyoTsukisu1)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoAnteiJoseiKingaku1)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKyuyoShiharaiKinGaku1)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKyuyoShiharaiKinGaku3)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKokunaiKyuyoShikyuGaku1)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKokunaiKyuyoShikyuGaku2)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuJigyoNendo1)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine20)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuJigyoTsukisuBunshi)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuJigyoTsukisuBunbo)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKoyoAnteiJoseiKingaku)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKoyoAnteiJoseiKingakuSoto)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKyuyoShiharaiKinGakuSoto)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKyuyoShiharaiKinGaku)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKokunaiKyuyoShikyuGakuSoto)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuKokunaiKyuyoShikyuGaku)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine21)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine22)
        Me.pnlMiddle4.Controls.Add(Me.linMiddle2Right)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine37)
        Me.pnlMiddle4.Controls.Add(Me.linMiddle2Top)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine38)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuJigyoNendoTo)
        Me.pnlMiddle4.Controls.Add(Me.txtHikakuJigyoNendoFrom)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine45)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine59)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine60)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine67)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine68)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine69)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine72)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine74)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine76)
        Me.pnlMiddle4.Controls.Add(Me.JalnorexLine79)
    End Sub

End Class
