Partial Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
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
        '
        'lblKoyoshaKoyoshaKyuyoGakuYen
        '
        lblKoyoshaKoyoshaKyuyoGakuYen.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoshaKyuyoGakuYen.Location = New Point(634, 109)
        lblKoyoshaKoyoshaKyuyoGakuYen.Name = "lblKoyoshaKoyoshaKyuyoGakuYen"
        lblKoyoshaKoyoshaKyuyoGakuYen.Size = New Size(21, 17)
        lblKoyoshaKoyoshaKyuyoGakuYen.TabIndex = 2353
        lblKoyoshaKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblKoyoshaShiharaiGakuYen
        '
        lblKoyoshaShiharaiGakuYen.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblKoyoshaShiharaiGakuYen.Appearance = Appearance1
        lblKoyoshaShiharaiGakuYen.AutoSize = True
        lblKoyoshaShiharaiGakuYen.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaShiharaiGakuYen.Location = New Point(306, 109)
        lblKoyoshaShiharaiGakuYen.Name = "lblKoyoshaShiharaiGakuYen"
        lblKoyoshaShiharaiGakuYen.Size = New Size(21, 17)
        lblKoyoshaShiharaiGakuYen.TabIndex = 2352
        lblKoyoshaShiharaiGakuYen.Text = "円"
        '
        'lblKoyoshaKoyoshaKyuyoGaku3
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        lblKoyoshaKoyoshaKyuyoGaku3.Appearance = Appearance2
        lblKoyoshaKoyoshaKyuyoGaku3.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKoyoshaKyuyoGaku3.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoshaKyuyoGaku3.Location = New Point(496, 68)
        lblKoyoshaKoyoshaKyuyoGaku3.Name = "lblKoyoshaKoyoshaKyuyoGaku3"
        lblKoyoshaKoyoshaKyuyoGaku3.Size = New Size(157, 18)
        lblKoyoshaKoyoshaKyuyoGaku3.TabIndex = 2351
        lblKoyoshaKoyoshaKyuyoGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKoyoshaChoseiKoyoshaKyuyoGaku3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.Appearance = Appearance3
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.Location = New Point(660, 68)
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.Name = "lblKoyoshaChoseiKoyoshaKyuyoGaku3"
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.Size = New Size(157, 18)
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.TabIndex = 2350
        lblKoyoshaChoseiKoyoshaKyuyoGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKoyoshaKokunaiKyuyoShiharaiGaku2
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.Appearance = Appearance4
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.JustifyFull = True
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.Location = New Point(8, 59)
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.Name = "lblKoyoshaKokunaiKyuyoShiharaiGaku2"
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.Size = New Size(69, 20)
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.TabIndex = 2348
        lblKoyoshaKokunaiKyuyoShiharaiGaku2.Text = "等の支給額"
        '
        'txtKoyoshaKoyoshaKyuyoGaku
        '
        txtKoyoshaKoyoshaKyuyoGaku.BackColor = Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKoyoshaKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKoyoshaKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        txtKoyoshaKoyoshaKyuyoGaku.DisabledBackColor = Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKoyoshaKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtKoyoshaKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaKoyoshaKyuyoGaku.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        txtKoyoshaKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtKoyoshaKoyoshaKyuyoGaku.Location = New Point(508, 127)
        txtKoyoshaKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKoyoshaKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKoyoshaKoyoshaKyuyoGaku.Name = "txtKoyoshaKoyoshaKyuyoGaku"
        txtKoyoshaKoyoshaKyuyoGaku.ReadOnly = True
        txtKoyoshaKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKoyoshaKoyoshaKyuyoGaku.Size = New Size(126, 20)
        txtKoyoshaKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaKoyoshaKyuyoGaku.TabIndex = 3
        txtKoyoshaKoyoshaKyuyoGaku.TabStop = False
        txtKoyoshaKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKoyoshaKoyoshaKyuyoGaku.Value = Nothing
        '
        'txtKoyoshaKoyoAnteiJoseikinGaku
        '
        txtKoyoshaKoyoAnteiJoseikinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKoyoshaKoyoAnteiJoseikinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        txtKoyoshaKoyoAnteiJoseikinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKoyoshaKoyoAnteiJoseikinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaKoyoAnteiJoseikinGaku.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        txtKoyoshaKoyoAnteiJoseikinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKoyoshaKoyoAnteiJoseikinGaku.Location = New Point(344, 127)
        txtKoyoshaKoyoAnteiJoseikinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKoyoshaKoyoAnteiJoseikinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKoyoshaKoyoAnteiJoseikinGaku.Name = "txtKoyoshaKoyoAnteiJoseikinGaku"
        txtKoyoshaKoyoAnteiJoseikinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKoyoshaKoyoAnteiJoseikinGaku.Size = New Size(126, 20)
        txtKoyoshaKoyoAnteiJoseikinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaKoyoAnteiJoseikinGaku.TabIndex = 2
        txtKoyoshaKoyoAnteiJoseikinGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtKoyoshaKoyoAnteiJoseikinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKoyoshaKoyoAnteiJoseikinGaku.Value = Nothing
        '
        'lblKoyoshaShiharaiGakuNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        lblKoyoshaShiharaiGakuNo.Appearance = Appearance5
        lblKoyoshaShiharaiGakuNo.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaShiharaiGakuNo.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaShiharaiGakuNo.Location = New Point(168, 91)
        lblKoyoshaShiharaiGakuNo.Name = "lblKoyoshaShiharaiGakuNo"
        lblKoyoshaShiharaiGakuNo.Size = New Size(157, 16)
        lblKoyoshaShiharaiGakuNo.TabIndex = 2345
        lblKoyoshaShiharaiGakuNo.Text = "2"
        '
        'JalnorexLine42
        '
        JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine42.Location = New Point(328, 25)
        JalnorexLine42.Name = "JalnorexLine42"
        JalnorexLine42.Size = New Size(1, 146)
        JalnorexLine42.TabIndex = 2344
        JalnorexLine42.TabStop = False
        '
        'linTop1Right
        '
        linTop1Right.Dock = DockStyle.Right
        linTop1Right.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        linTop1Right.LineWidth = 2
        linTop1Right.Location = New Point(818, 1)
        linTop1Right.Name = "linTop1Right"
        linTop1Right.Size = New Size(2, 169)
        linTop1Right.TabIndex = 2343
        linTop1Right.TabStop = False
        '
        'JalnorexLine54
        '
        JalnorexLine54.Dock = DockStyle.Top
        JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine54.Location = New Point(0, 0)
        JalnorexLine54.Name = "JalnorexLine54"
        JalnorexLine54.Size = New Size(820, 1)
        JalnorexLine54.TabIndex = 2342
        JalnorexLine54.TabStop = False
        '
        'lblKoyoshaChoseiKoyoshaKyuyoGaku2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.Appearance = Appearance6
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.Location = New Point(660, 48)
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.Name = "lblKoyoshaChoseiKoyoshaKyuyoGaku2"
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.Size = New Size(157, 20)
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.TabIndex = 2341
        lblKoyoshaChoseiKoyoshaKyuyoGaku2.Text = "(1)－(2)"
        '
        'lblKoyoshaKoyoAnteiJoseikinGaku
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        lblKoyoshaKoyoAnteiJoseikinGaku.Appearance = Appearance7
        lblKoyoshaKoyoAnteiJoseikinGaku.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKoyoAnteiJoseikinGaku.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoAnteiJoseikinGaku.JustifyFull = True
        lblKoyoshaKoyoAnteiJoseikinGaku.Location = New Point(328, 48)
        lblKoyoshaKoyoAnteiJoseikinGaku.Name = "lblKoyoshaKoyoAnteiJoseikinGaku"
        lblKoyoshaKoyoAnteiJoseikinGaku.Size = New Size(164, 20)
        lblKoyoshaKoyoAnteiJoseikinGaku.TabIndex = 2337
        lblKoyoshaKoyoAnteiJoseikinGaku.Text = "(2)のうち雇用安定助成金額"
        '
        'lblKoyoshaKoyoshaKyuyoGaku1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        lblKoyoshaKoyoshaKyuyoGaku1.Appearance = Appearance8
        lblKoyoshaKoyoshaKyuyoGaku1.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKoyoshaKyuyoGaku1.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoshaKyuyoGaku1.JustifyFull = True
        lblKoyoshaKoyoshaKyuyoGaku1.Location = New Point(496, 28)
        lblKoyoshaKoyoshaKyuyoGaku1.Name = "lblKoyoshaKoyoshaKyuyoGaku1"
        lblKoyoshaKoyoshaKyuyoGaku1.Size = New Size(157, 20)
        lblKoyoshaKoyoshaKyuyoGaku1.TabIndex = 2338
        lblKoyoshaKoyoshaKyuyoGaku1.Text = "雇用者給与等支給額"
        '
        'lblKoyoshaKoyoshaKyuyoGaku2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        lblKoyoshaKoyoshaKyuyoGaku2.Appearance = Appearance9
        lblKoyoshaKoyoshaKyuyoGaku2.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKoyoshaKyuyoGaku2.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoshaKyuyoGaku2.Location = New Point(496, 48)
        lblKoyoshaKoyoshaKyuyoGaku2.Name = "lblKoyoshaKoyoshaKyuyoGaku2"
        lblKoyoshaKoyoshaKyuyoGaku2.Size = New Size(157, 20)
        lblKoyoshaKoyoshaKyuyoGaku2.TabIndex = 2339
        lblKoyoshaKoyoshaKyuyoGaku2.Text = "(1)－(2)＋(3)"
        '
        'JalnorexLine55
        '
        JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine55.Location = New Point(656, 25)
        JalnorexLine55.Name = "JalnorexLine55"
        JalnorexLine55.Size = New Size(1, 146)
        JalnorexLine55.TabIndex = 2335
        JalnorexLine55.TabStop = False
        '
        'JalnorexLine61
        '
        JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine61.Location = New Point(1, 25)
        JalnorexLine61.Name = "JalnorexLine61"
        JalnorexLine61.Size = New Size(819, 1)
        JalnorexLine61.TabIndex = 2329
        JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine62.Location = New Point(164, 25)
        JalnorexLine62.Name = "JalnorexLine62"
        JalnorexLine62.Size = New Size(1, 146)
        JalnorexLine62.TabIndex = 2330
        JalnorexLine62.TabStop = False
        '
        'JalnorexLine83
        '
        JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine83.Location = New Point(1, 107)
        JalnorexLine83.Name = "JalnorexLine83"
        JalnorexLine83.Size = New Size(819, 1)
        JalnorexLine83.TabIndex = 2331
        JalnorexLine83.TabStop = False
        '
        'JalnorexLine84
        '
        JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine84.Location = New Point(1, 190)
        JalnorexLine84.Name = "JalnorexLine84"
        JalnorexLine84.Size = New Size(819, 1)
        JalnorexLine84.TabIndex = 2332
        JalnorexLine84.TabStop = False
        '
        'JalnorexLine94
        '
        JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine94.Location = New Point(492, 25)
        JalnorexLine94.Name = "JalnorexLine94"
        JalnorexLine94.Size = New Size(1, 146)
        JalnorexLine94.TabIndex = 2333
        JalnorexLine94.TabStop = False
        '
        'JalnorexLine95
        '
        JalnorexLine95.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine95.Location = New Point(1, 89)
        JalnorexLine95.Name = "JalnorexLine95"
        JalnorexLine95.Size = New Size(819, 1)
        JalnorexLine95.TabIndex = 2334
        JalnorexLine95.TabStop = False
        '
        'lblKoyoshaKoyoAnteiJoseikinGakuNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        lblKoyoshaKoyoAnteiJoseikinGakuNo.Appearance = Appearance10
        lblKoyoshaKoyoAnteiJoseikinGakuNo.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKoyoAnteiJoseikinGakuNo.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoAnteiJoseikinGakuNo.Location = New Point(332, 91)
        lblKoyoshaKoyoAnteiJoseikinGakuNo.Name = "lblKoyoshaKoyoAnteiJoseikinGakuNo"
        lblKoyoshaKoyoAnteiJoseikinGakuNo.Size = New Size(157, 16)
        lblKoyoshaKoyoAnteiJoseikinGakuNo.TabIndex = 2328
        lblKoyoshaKoyoAnteiJoseikinGakuNo.Text = "3"
        '
        'lblKoyoshaKoyoshaKyuyoGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        lblKoyoshaKoyoshaKyuyoGakuNo.Appearance = Appearance11
        lblKoyoshaKoyoshaKyuyoGakuNo.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKoyoshaKyuyoGakuNo.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoshaKyuyoGakuNo.Location = New Point(496, 91)
        lblKoyoshaKoyoshaKyuyoGakuNo.Name = "lblKoyoshaKoyoshaKyuyoGakuNo"
        lblKoyoshaKoyoshaKyuyoGakuNo.Size = New Size(157, 16)
        lblKoyoshaKoyoshaKyuyoGakuNo.TabIndex = 2327
        lblKoyoshaKoyoshaKyuyoGakuNo.Text = "4"
        '
        'lblKoyoshaKokunaiKyuyoShiharaiGaku1
        '
        Appearance12.TextVAlignAsString = "Middle"
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.Appearance = Appearance12
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.JustifyFull = True
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.Location = New Point(8, 35)
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.Name = "lblKoyoshaKokunaiKyuyoShiharaiGaku1"
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.Size = New Size(147, 20)
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.TabIndex = 2326
        lblKoyoshaKokunaiKyuyoShiharaiGaku1.Text = "国内雇用者に対する給与"
        '
        'lblKoyoshaShiharaiGaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        lblKoyoshaShiharaiGaku1.Appearance = Appearance13
        lblKoyoshaShiharaiGaku1.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaShiharaiGaku1.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaShiharaiGaku1.JustifyFull = True
        lblKoyoshaShiharaiGaku1.Location = New Point(163, 35)
        lblKoyoshaShiharaiGaku1.Name = "lblKoyoshaShiharaiGaku1"
        lblKoyoshaShiharaiGaku1.Size = New Size(167, 20)
        lblKoyoshaShiharaiGaku1.TabIndex = 2325
        lblKoyoshaShiharaiGaku1.Text = "(1)の給与等に充てるため"
        '
        'lblKoyoshaChoseiKoyoshaKyuyoGaku1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.Appearance = Appearance14
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.JustifyFull = True
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.Location = New Point(660, 28)
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.Name = "lblKoyoshaChoseiKoyoshaKyuyoGaku1"
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.Size = New Size(157, 20)
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.TabIndex = 2324
        lblKoyoshaChoseiKoyoshaKyuyoGaku1.Text = "調整雇用者給与等支給額"
        '
        'lblKoyoshaChoseiKoyoshaKyuyoGakuYen
        '
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Appearance = Appearance15
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.AutoSize = True
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Location = New Point(798, 109)
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Name = "lblKoyoshaChoseiKoyoshaKyuyoGakuYen"
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Size = New Size(21, 17)
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.TabIndex = 2323
        lblKoyoshaChoseiKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblTitleTop1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        lblTitleTop1.Appearance = Appearance16
        lblTitleTop1.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblTitleTop1.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblTitleTop1.JustifyFull = True
        lblTitleTop1.JustifyPaddingLeft = 100
        lblTitleTop1.JustifyPaddingRight = 100
        lblTitleTop1.Location = New Point(2, 2)
        lblTitleTop1.Name = "lblTitleTop1"
        lblTitleTop1.Size = New Size(816, 22)
        lblTitleTop1.TabIndex = 2322
        lblTitleTop1.Text = "雇用者給与等支給額及び調整雇用者給与等支給額の計算"
        '
        'lblKoyoshaKoyoAnteiJoseikinGakuYen
        '
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Appearance = Appearance17
        lblKoyoshaKoyoAnteiJoseikinGakuYen.AutoSize = True
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Location = New Point(470, 109)
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Name = "lblKoyoshaKoyoAnteiJoseikinGakuYen"
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Size = New Size(21, 17)
        lblKoyoshaKoyoAnteiJoseikinGakuYen.TabIndex = 2321
        lblKoyoshaKoyoAnteiJoseikinGakuYen.Text = "円"
        '
        'lblKoyoshaChoseiKoyoshaKyuyoGakuNo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.Appearance = Appearance18
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.Location = New Point(660, 91)
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.Name = "lblKoyoshaChoseiKoyoshaKyuyoGakuNo"
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.Size = New Size(157, 16)
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.TabIndex = 2336
        lblKoyoshaChoseiKoyoshaKyuyoGakuNo.Text = "5"
        '
        'lblKoyoshaKokunaiKyuyoShiharaiGakuNo
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.Appearance = Appearance19
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.Location = New Point(4, 91)
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.Name = "lblKoyoshaKokunaiKyuyoShiharaiGakuNo"
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.Size = New Size(157, 16)
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.TabIndex = 2320
        lblKoyoshaKokunaiKyuyoShiharaiGakuNo.Text = "1"
        '
        'txtKoyoshaChoseiKoyoshaKyuyoGaku
        '
        txtKoyoshaChoseiKoyoshaKyuyoGaku.BackColor = Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKoyoshaChoseiKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKoyoshaChoseiKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        txtKoyoshaChoseiKoyoshaKyuyoGaku.DisabledBackColor = Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKoyoshaChoseiKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtKoyoshaChoseiKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Location = New Point(672, 127)
        txtKoyoshaChoseiKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKoyoshaChoseiKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Name = "txtKoyoshaChoseiKoyoshaKyuyoGaku"
        txtKoyoshaChoseiKoyoshaKyuyoGaku.ReadOnly = True
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Size = New Size(126, 20)
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaChoseiKoyoshaKyuyoGaku.TabIndex = 4
        txtKoyoshaChoseiKoyoshaKyuyoGaku.TabStop = False
        txtKoyoshaChoseiKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKoyoshaChoseiKoyoshaKyuyoGaku.Value = Nothing
        '
        'txtKoyoshaKokunaiKyuyoShiharaiGaku
        '
        txtKoyoshaKokunaiKyuyoShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKoyoshaKokunaiKyuyoShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        txtKoyoshaKokunaiKyuyoShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKoyoshaKokunaiKyuyoShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Location = New Point(19, 128)
        txtKoyoshaKokunaiKyuyoShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKoyoshaKokunaiKyuyoShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Name = "txtKoyoshaKokunaiKyuyoShiharaiGaku"
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Size = New Size(126, 20)
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaKokunaiKyuyoShiharaiGaku.TabIndex = 0
        txtKoyoshaKokunaiKyuyoShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtKoyoshaKokunaiKyuyoShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKoyoshaKokunaiKyuyoShiharaiGaku.Value = Nothing
        '
        'txtKoyoshaShiharaiGaku
        '
        txtKoyoshaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKoyoshaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        txtKoyoshaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKoyoshaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Hidden, FlatStyle.System)
        txtKoyoshaShiharaiGaku.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        txtKoyoshaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKoyoshaShiharaiGaku.Location = New Point(180, 127)
        txtKoyoshaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKoyoshaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKoyoshaShiharaiGaku.Name = "txtKoyoshaShiharaiGaku"

    End Sub

End Class
