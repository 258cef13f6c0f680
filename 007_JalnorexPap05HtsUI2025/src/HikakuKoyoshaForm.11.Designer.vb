Partial Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.NextControl, Global.GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.TabIndex = 11
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Value = Nothing
        Me.txtHikakuKoyoshaShiharaiGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaShiharaiGakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHikakuKoyoshaShiharaiGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaShiharaiGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Location = New System.Drawing.Point(344, 125)
        Me.txtHikakuKoyoshaShiharaiGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaShiharaiGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Name = "txtHikakuKoyoshaShiharaiGakuSoto"
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.NextControl, Global.GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaShiharaiGakuSoto.TabIndex = 9
        Me.txtHikakuKoyoshaShiharaiGakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHikakuKoyoshaShiharaiGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaShiharaiGakuSoto.Value = Nothing
        Me.txtHikakuKoyoshaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHikakuKoyoshaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaShiharaiGaku.Location = New System.Drawing.Point(344, 152)
        Me.txtHikakuKoyoshaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaShiharaiGaku.Name = "txtHikakuKoyoshaShiharaiGaku"
        Me.txtHikakuKoyoshaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.NextControl, Global.GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoshaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaShiharaiGaku.TabIndex = 10
        Me.txtHikakuKoyoshaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHikakuKoyoshaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaShiharaiGaku.Value = Nothing
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Location = New System.Drawing.Point(180, 125)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Name = "txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto"
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.NextControl, Global.GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.TabIndex = 7
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Value = Nothing
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Location = New System.Drawing.Point(180, 152)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Name = "txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku"
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.DoCalculate, Global.GrapeCity.Win.Input.KeyActions.NextControl, Global.GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Right, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.TabIndex = 8
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(640, 178)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 134)
        Me.JalnorexLine6.TabIndex = 2333
        Me.JalnorexLine6.TabStop = False
        '
        'lblHikakuKoyoshaJigyoNendoNo
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaJigyoNendoNo.Appearance = Appearance16
        Me.lblHikakuKoyoshaJigyoNendoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaJigyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaJigyoNendoNo.Location = New System.Drawing.Point(4, 100)
        Me.lblHikakuKoyoshaJigyoNendoNo.Name = "lblHikakuKoyoshaJigyoNendoNo"
        Me.lblHikakuKoyoshaJigyoNendoNo.Size = New System.Drawing.Size(157, 16)
        Me.lblHikakuKoyoshaJigyoNendoNo.TabIndex = 2332
        Me.lblHikakuKoyoshaJigyoNendoNo.Text = "6"
        '
        'lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.Appearance = Appearance23
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.Location = New System.Drawing.Point(168, 100)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.Name = "lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.TabIndex = 2331
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo.Text = "7"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(164, 26)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine28.TabIndex = 2330
        Me.JalnorexLine28.TabStop = False
        '
        'linTop2Right
        '
        Me.linTop2Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.linTop2Right.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linTop2Right.LineWidth = 2
        Me.linTop2Right.Location = New System.Drawing.Point(818, 0)
        Me.linTop2Right.Name = "linTop2Right"
        Me.linTop2Right.Size = New System.Drawing.Size(2, 312)
        Me.linTop2Right.TabIndex = 2329
        Me.linTop2Right.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 312)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine30.TabIndex = 2310
        Me.JalnorexLine30.TabStop = False
        '
        'linTop2Top
        '
        Me.linTop2Top.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linTop2Top.Location = New System.Drawing.Point(0, 0)
        Me.linTop2Top.Name = "linTop2Top"
        Me.linTop2Top.Size = New System.Drawing.Size(820, 1)
        Me.linTop2Top.TabIndex = 2280
        Me.linTop2Top.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 544)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine7.TabIndex = 2309
        Me.JalnorexLine7.TabStop = False
        '
        'txtHikakuKoyoshaJigyoNendoTo
        '
        Me.txtHikakuKoyoshaJigyoNendoTo.ButtonWidth = 14
        Me.txtHikakuKoyoshaJigyoNendoTo.Day = 0
        Me.txtHikakuKoyoshaJigyoNendoTo.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtHikakuKoyoshaJigyoNendoTo.Era = "令和"
        Me.txtHikakuKoyoshaJigyoNendoTo.EraNumber = 5
        Me.txtHikakuKoyoshaJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtHikakuKoyoshaJigyoNendoTo.EraSetting = True
        Me.txtHikakuKoyoshaJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaJigyoNendoTo.Location = New System.Drawing.Point(10, 149)
        Me.txtHikakuKoyoshaJigyoNendoTo.Month = 0
        Me.txtHikakuKoyoshaJigyoNendoTo.Name = "txtHikakuKoyoshaJigyoNendoTo"
        Me.txtHikakuKoyoshaJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtHikakuKoyoshaJigyoNendoTo.TabIndex = 6
        Me.txtHikakuKoyoshaJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtHikakuKoyoshaJigyoNendoTo.Year = 0
        '
        'txtHikakuKoyoshaJigyoNendoFrom
        '
        Me.txtHikakuKoyoshaJigyoNendoFrom.ButtonWidth = 14
        Me.txtHikakuKoyoshaJigyoNendoFrom.Day = 0
        Me.txtHikakuKoyoshaJigyoNendoFrom.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtHikakuKoyoshaJigyoNendoFrom.Era = "令和"
        Me.txtHikakuKoyoshaJigyoNendoFrom.EraNumber = 5
        Me.txtHikakuKoyoshaJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtHikakuKoyoshaJigyoNendoFrom.EraSetting = True
        Me.txtHikakuKoyoshaJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaJigyoNendoFrom.Location = New System.Drawing.Point(10, 122)
        Me.txtHikakuKoyoshaJigyoNendoFrom.Month = 0
        Me.txtHikakuKoyoshaJigyoNendoFrom.Name = "txtHikakuKoyoshaJigyoNendoFrom"
        Me.txtHikakuKoyoshaJigyoNendoFrom.Size = New System.Drawing.Size(144, 23)
        Me.txtHikakuKoyoshaJigyoNendoFrom.TabIndex = 5
        Me.txtHikakuKoyoshaJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtHikakuKoyoshaJigyoNendoFrom.Year = 0
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(656, 26)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine56.TabIndex = 2282
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(1, 26)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine8.TabIndex = 2118
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(618, 178)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 134)
        Me.JalnorexLine12.TabIndex = 2220
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(328, 26)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine14.TabIndex = 2225
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(1, 116)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine68.TabIndex = 2226
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(1, 178)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine25.TabIndex = 2227
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(1, 245)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine26.TabIndex = 2228
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(1, 322)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine27.TabIndex = 2229
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(492, 26)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine37.TabIndex = 2230
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(1, 98)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine39.TabIndex = 2258
        Me.JalnorexLine39.TabStop = False
        '
        'lblHikakuKoyoshaShiharaiGakuNo
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaShiharaiGakuNo.Appearance = Appearance20
        Me.lblHikakuKoyoshaShiharaiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaShiharaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaShiharaiGakuNo.Location = New System.Drawing.Point(332, 100)
        Me.lblHikakuKoyoshaShiharaiGakuNo.Name = "lblHikakuKoyoshaShiharaiGakuNo"
        Me.lblHikakuKoyoshaShiharaiGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblHikakuKoyoshaShiharaiGakuNo.TabIndex = 0
        Me.lblHikakuKoyoshaShiharaiGakuNo.Text = "8"
        '
        'lblHikakuKoyoshaKoyoJoseiGakuNo
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.Appearance = Appearance6
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.Location = New System.Drawing.Point(496, 100)
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.Name = "lblHikakuKoyoshaKoyoJoseiGakuNo"
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.Size = New System.Drawing.Size(157, 16)
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.TabIndex = 0
        Me.lblHikakuKoyoshaKoyoJoseiGakuNo.Text = "9"
        '
        'lblHikakuKoyoshaCalcKyuyoGakuYen
        '
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Appearance = Appearance32
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.AutoSize = True
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Location = New System.Drawing.Point(798, 182)
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Name = "lblHikakuKoyoshaCalcKyuyoGakuYen"
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.TabIndex = 0
        Me.lblHikakuKoyoshaCalcKyuyoGakuYen.Text = "円"
        '
        'lblHikakuKoyoshaCalcKyuyoGakuNo
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.Appearance = Appearance31
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.Location = New System.Drawing.Point(620, 180)
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.Name = "lblHikakuKoyoshaCalcKyuyoGakuNo"
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.Size = New System.Drawing.Size(20, 65)
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.TabIndex = 0
        Me.lblHikakuKoyoshaCalcKyuyoGakuNo.Text = "11"
        '
        'lblHikakuKoyoshaCalcChoseiKyuyoGakuNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.Appearance = Appearance3
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.Location = New System.Drawing.Point(620, 247)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.Name = "lblHikakuKoyoshaCalcChoseiKyuyoGakuNo"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.Size = New System.Drawing.Size(20, 65)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.TabIndex = 0
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo.Text = "12"
        '
        'lblTitleTop2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTitleTop2.Appearance = Appearance4
        Me.lblTitleTop2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTitleTop2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleTop2.JustifyFull = True
        Me.lblTitleTop2.JustifyPaddingLeft = 100
        Me.lblTitleTop2.JustifyPaddingRight = 100
        Me.lblTitleTop2.Location = New System.Drawing.Point(2, 2)
        Me.lblTitleTop2.Name = "lblTitleTop2"
        Me.lblTitleTop2.Size = New System.Drawing.Size(816, 24)
        Me.lblTitleTop2.TabIndex = 0
        Me.lblTitleTop2.Text = "比較雇用者給与等支給額及び調整比較雇用者給与等支給額の計算"
        '
        'lblHikakuKoyoshaZenJigyoTsukiNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.Appearance = Appearance2
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.Location = New System.Drawing.Point(660, 100)
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.Name = "lblHikakuKoyoshaZenJigyoTsukiNo"
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.Size = New System.Drawing.Size(157, 16)
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.TabIndex = 2283
        Me.lblHikakuKoyoshaZenJigyoTsukiNo.Text = "10"
        '
        'pnlTop1
        '
        Me.pnlTop1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTop1.Controls.Add(Me.linTopTop)
        Me.pnlTop1.Controls.Add(Me.linTopLeft)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoshaKyuyoGakuYen)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaShiharaiGakuYen)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoshaKyuyoGaku3)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaChoseiKoyoshaKyuyoGaku3)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKokunaiKyuyoShiharaiGaku2)
        Me.pnlTop1.Controls.Add(Me.txtKoyoshaKoyoshaKyuyoGaku)
        Me.pnlTop1.Controls.Add(Me.txtKoyoshaKoyoAnteiJoseikinGaku)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaShiharaiGakuNo)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine42)
        Me.pnlTop1.Controls.Add(Me.linTop1Right)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine54)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaChoseiKoyoshaKyuyoGaku2)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoAnteiJoseikinGaku)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoshaKyuyoGaku1)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoshaKyuyoGaku2)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine55)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine61)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine62)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine83)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine84)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine94)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine95)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoAnteiJoseikinGakuNo)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoshaKyuyoGakuNo)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKokunaiKyuyoShiharaiGaku1)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaShiharaiGaku1)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaChoseiKoyoshaKyuyoGaku1)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaChoseiKoyoshaKyuyoGakuYen)
        Me.pnlTop1.Controls.Add(Me.lblTitleTop1)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKoyoAnteiJoseikinGakuYen)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaChoseiKoyoshaKyuyoGakuNo)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaKokunaiKyuyoShiharaiGakuNo)
        Me.pnlTop1.Controls.Add(Me.txtKoyoshaChoseiKoyoshaKyuyoGaku)
        Me.pnlTop1.Controls.Add(Me.txtKoyoshaKokunaiKyuyoShiharaiGaku)
        Me.pnlTop1.Controls.Add(Me.txtKoyoshaShiharaiGaku)
        Me.pnlTop1.Controls.Add(Me.JalnorexLine96)
        Me.pnlTop1.Controls.Add(Me.lblKoyoshaShiharaiGaku2)
        Me.pnlTop1.Location = New System.Drawing.Point(1, 1)
        Me.pnlTop1.Name = "pnlTop1"
        Me.pnlTop1.Size = New System.Drawing.Size(820, 170)
        Me.pnlTop1.TabIndex = 0
        '
        'linTopTop
        '
        Me.linTopTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.linTopTop.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linTopTop.Location = New System.Drawing.Point(2, 1)
        Me.linTopTop.Name = "linTopTop"
        Me.linTopTop.Size = New System.Drawing.Size(816, 1)
        Me.linTopTop.TabIndex = 2356
        Me.linTopTop.TabStop = False
        '
        'linTopLeft
        '
        Me.linTopLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.linTopLeft.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linTopLeft.LineWidth = 2
        Me.linTopLeft.Location = New System.Drawing.Point(0, 1)
        Me.linTopLeft.Name = "linTopLeft"
        Me.linTopLeft.Size = New System.Drawing.Size(2, 169)
        Me.linTopLeft.TabIndex = 2355
        Me.linTopLeft.TabStop = False
        '
        'lblKoyoshaKokunaiKyuyoShiharaiGakuYen
        '
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Appearance = Appearance5
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.AutoSize = True
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Location = New System.Drawing.Point(142, 109)
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Name = "lblKoyoshaKokunaiKyuyoShiharaiGakuYen"
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.TabIndex = 2354
        Me.lblKoyoshaKokunaiKyuyoShiharaiGakuYen.Text = "円"
        '
        'lblKoyoshaKoyoshaKyuyoGakuYen
        '
        Me.lblKoyoshaKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKoyoshaKyuyoGakuYen.Appearance = Appearance7
        Me.lblKoyoshaKoyoshaKyuyoGakuYen.AutoSize = True
    End Sub

End Class
