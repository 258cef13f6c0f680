Partial Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TabIndex = 24
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtTekiyoKoyoshaKyuyoShikyuGaku
        '
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(302, 168)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Name = "txtTekiyoKoyoshaKyuyoShikyuGaku"
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TabIndex = 17
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine31.TabIndex = 2280
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine4.Location = New System.Drawing.Point(1, 517)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine4.TabIndex = 2295
        Me.JalnorexLine4.TabStop = False
        '
        'txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(490, 477)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 28
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtJigyoNendoTsukisuBunshi
        '
        Me.txtJigyoNendoTsukisuBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTsukisuBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukisuBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoNendoTsukisuBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoNendoTsukisuBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoNendoTsukisuBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtJigyoNendoTsukisuBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukisuBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTsukisuBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtJigyoNendoTsukisuBunshi.Location = New System.Drawing.Point(724, 401)
        Me.txtJigyoNendoTsukisuBunshi.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoNendoTsukisuBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukisuBunshi.Name = "txtJigyoNendoTsukisuBunshi"
        Me.txtJigyoNendoTsukisuBunshi.ReadOnly = True
        Me.txtJigyoNendoTsukisuBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtJigyoNendoTsukisuBunshi.Size = New System.Drawing.Size(23, 18)
        Me.txtJigyoNendoTsukisuBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukisuBunshi.TabIndex = 35
        Me.txtJigyoNendoTsukisuBunshi.TabStop = False
        Me.txtJigyoNendoTsukisuBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoNendoTsukisuBunshi.Value = Nothing
        '
        'txtTokuteiKikanJigyoNendoTsukisu
        '
        Me.txtTokuteiKikanJigyoNendoTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokuteiKikanJigyoNendoTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanJigyoNendoTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisu.Location = New System.Drawing.Point(724, 427)
        Me.txtTokuteiKikanJigyoNendoTsukisu.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisu.Name = "txtTokuteiKikanJigyoNendoTsukisu"
        Me.txtTokuteiKikanJigyoNendoTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtTokuteiKikanJigyoNendoTsukisu.Size = New System.Drawing.Size(23, 18)
        Me.txtTokuteiKikanJigyoNendoTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanJigyoNendoTsukisu.TabIndex = 36
        Me.txtTokuteiKikanJigyoNendoTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanJigyoNendoTsukisu.Value = Nothing
        '
        'linTokuteiKikanJigyoNendo
        '
        Me.linTokuteiKikanJigyoNendo.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.linTokuteiKikanJigyoNendo.Location = New System.Drawing.Point(718, 423)
        Me.linTokuteiKikanJigyoNendo.Name = "linTokuteiKikanJigyoNendo"
        Me.linTokuteiKikanJigyoNendo.Size = New System.Drawing.Size(35, 1)
        Me.linTokuteiKikanJigyoNendo.TabIndex = 2291
        Me.linTokuteiKikanJigyoNendo.TabStop = False
        '
        'linJigyoNendoTsukisu
        '
        Me.linJigyoNendoTsukisu.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.linJigyoNendoTsukisu.Location = New System.Drawing.Point(65, 423)
        Me.linJigyoNendoTsukisu.Name = "linJigyoNendoTsukisu"
        Me.linJigyoNendoTsukisu.Size = New System.Drawing.Size(120, 1)
        Me.linJigyoNendoTsukisu.TabIndex = 2288
        Me.linJigyoNendoTsukisu.TabStop = False
        '
        'lblJigyoNendoTsukisu2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoTsukisu2.Appearance = Appearance1
        Me.lblJigyoNendoTsukisu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoTsukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTsukisu2.JustifyFull = True
        Me.lblJigyoNendoTsukisu2.Location = New System.Drawing.Point(75, 427)
        Me.lblJigyoNendoTsukisu2.Name = "lblJigyoNendoTsukisu2"
        Me.lblJigyoNendoTsukisu2.Size = New System.Drawing.Size(100, 20)
        Me.lblJigyoNendoTsukisu2.TabIndex = 2286
        Me.lblJigyoNendoTsukisu2.Text = "(13の③)の月数"
        '
        'lblJigyoNendoTsukisu1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoTsukisu1.Appearance = Appearance2
        Me.lblJigyoNendoTsukisu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoTsukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTsukisu1.JustifyFull = True
        Me.lblJigyoNendoTsukisu1.Location = New System.Drawing.Point(75, 401)
        Me.lblJigyoNendoTsukisu1.Name = "lblJigyoNendoTsukisu1"
        Me.lblJigyoNendoTsukisu1.Size = New System.Drawing.Size(100, 20)
        Me.lblJigyoNendoTsukisu1.TabIndex = 2287
        Me.lblJigyoNendoTsukisu1.Text = "適用年度の月数"
        '
        'txtTokuteiKikanJigyoNendoTo
        '
        Me.txtTokuteiKikanJigyoNendoTo.ButtonWidth = 14
        Me.txtTokuteiKikanJigyoNendoTo.Day = 0
        Me.txtTokuteiKikanJigyoNendoTo.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtTokuteiKikanJigyoNendoTo.Era = "令和"
        Me.txtTokuteiKikanJigyoNendoTo.EraNumber = 5
        Me.txtTokuteiKikanJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoTo.EraSetting = True
        Me.txtTokuteiKikanJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoTo.Location = New System.Drawing.Point(658, 117)
        Me.txtTokuteiKikanJigyoNendoTo.Month = 0
        Me.txtTokuteiKikanJigyoNendoTo.Name = "txtTokuteiKikanJigyoNendoTo"
        Me.txtTokuteiKikanJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtTokuteiKikanJigyoNendoTo.TabIndex = 30
        Me.txtTokuteiKikanJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoTo.Year = 0
        '
        'txtZenJigyoNendoJigyoNendoTo
        '
        Me.txtZenJigyoNendoJigyoNendoTo.ButtonWidth = 14
        Me.txtZenJigyoNendoJigyoNendoTo.Day = 0
        Me.txtZenJigyoNendoJigyoNendoTo.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtZenJigyoNendoJigyoNendoTo.Era = "令和"
        Me.txtZenJigyoNendoJigyoNendoTo.EraNumber = 5
        Me.txtZenJigyoNendoJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoTo.EraSetting = True
        Me.txtZenJigyoNendoJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoJigyoNendoTo.Location = New System.Drawing.Point(480, 117)
        Me.txtZenJigyoNendoJigyoNendoTo.Month = 0
        Me.txtZenJigyoNendoJigyoNendoTo.Name = "txtZenJigyoNendoJigyoNendoTo"
        Me.txtZenJigyoNendoJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtZenJigyoNendoJigyoNendoTo.TabIndex = 23
        Me.txtZenJigyoNendoJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoTo.Year = 0
        '
        'txtTokuteiKikanJigyoNendoFrom
        '
        Me.txtTokuteiKikanJigyoNendoFrom.ButtonWidth = 14
        Me.txtTokuteiKikanJigyoNendoFrom.Day = 0
        Me.txtTokuteiKikanJigyoNendoFrom.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtTokuteiKikanJigyoNendoFrom.Era = "令和"
        Me.txtTokuteiKikanJigyoNendoFrom.EraNumber = 5
        Me.txtTokuteiKikanJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoFrom.EraSetting = True
        Me.txtTokuteiKikanJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoFrom.Location = New System.Drawing.Point(658, 90)
        Me.txtTokuteiKikanJigyoNendoFrom.Month = 0
        Me.txtTokuteiKikanJigyoNendoFrom.Name = "txtTokuteiKikanJigyoNendoFrom"
        Me.txtTokuteiKikanJigyoNendoFrom.Size = New System.Drawing.Size(144, 23)
        Me.txtTokuteiKikanJigyoNendoFrom.TabIndex = 29
        Me.txtTokuteiKikanJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoFrom.Year = 0
        '
        'txtZenJigyoNendoJigyoNendoFrom
        '
        Me.txtZenJigyoNendoJigyoNendoFrom.ButtonWidth = 14
        Me.txtZenJigyoNendoJigyoNendoFrom.Day = 0
        Me.txtZenJigyoNendoJigyoNendoFrom.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtZenJigyoNendoJigyoNendoFrom.Era = "令和"
        Me.txtZenJigyoNendoJigyoNendoFrom.EraNumber = 5
        Me.txtZenJigyoNendoJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoFrom.EraSetting = True
        Me.txtZenJigyoNendoJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoJigyoNendoFrom.Location = New System.Drawing.Point(480, 90)
        Me.txtZenJigyoNendoJigyoNendoFrom.Month = 0
        Me.txtZenJigyoNendoJigyoNendoFrom.Name = "txtZenJigyoNendoJigyoNendoFrom"
        Me.txtZenJigyoNendoJigyoNendoFrom.Size = New System.Drawing.Size(144, 23)
        Me.txtZenJigyoNendoJigyoNendoFrom.TabIndex = 22
        Me.txtZenJigyoNendoJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoFrom.Year = 0
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(640, 46)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 471)
        Me.JalnorexLine32.TabIndex = 2282
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SlashBottomRight
        Me.JalnorexLine11.Location = New System.Drawing.Point(-1, 27)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(271, 57)
        Me.JalnorexLine11.TabIndex = 2224
        Me.JalnorexLine11.TabStop = False
        Me.JalnorexLine11.Text = "\"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 26)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine16.TabIndex = 2118
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(248, 83)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 434)
        Me.JalnorexLine17.TabIndex = 2220
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(270, 26)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 491)
        Me.JalnorexLine18.TabIndex = 2225
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 84)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine19.TabIndex = 2226
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(1, 146)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine20.TabIndex = 2227
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(1, 208)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine21.TabIndex = 2228
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine22.Location = New System.Drawing.Point(1, 270)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine22.TabIndex = 2229
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(460, 26)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 491)
        Me.JalnorexLine23.TabIndex = 2230
        Me.JalnorexLine23.TabStop = False
        '
        'txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 477)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 37
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(302, 477)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 21
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTokuteiKyuyoTashaShiharaiGaku
        '
        Me.txtTokuteiKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(672, 230)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Name = "txtTokuteiKyuyoTashaShiharaiGaku"
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Modifier, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EditAcceptAction, GrapeCity.Win.Input.KeyActions.EditEscapeAction})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TabIndex = 32
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine24.Location = New System.Drawing.Point(270, 66)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(550, 1)
        Me.JalnorexLine24.TabIndex = 2258
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine29.Location = New System.Drawing.Point(270, 46)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(550, 1)
        Me.JalnorexLine29.TabIndex = 2259
        Me.JalnorexLine29.TabStop = False
        '
        'txtTokuteiKoyoshaKyuyoShikyuGaku
        '
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 168)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Name = "txtTokuteiKoyoshaKyuyoShikyuGaku"
    End Sub

End Class
