Partial Public Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナのサポートに必要なメソッドです。このメソッドの内容を 
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtZenkiKurikoshiGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiKurikoshiGaku1.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku1.TabIndex = 54
        Me.txtZenkiKurikoshiGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiKurikoshiGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiGaku1.Value = Nothing
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Row_Type1
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 791)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine51.TabIndex = 2187
        Me.JalnorexLine51.TabStop = False
        '
        'lblYokukiKurikoshiGaku2
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGaku2.Appearance = Appearance59
        Me.lblYokukiKurikoshiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokukiKurikoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGaku2.Location = New System.Drawing.Point(660, 48)
        Me.lblYokukiKurikoshiGaku2.Name = "lblYokukiKurikoshiGaku2"
        Me.lblYokukiKurikoshiGaku2.Size = New System.Drawing.Size(97, 20)
        Me.lblYokukiKurikoshiGaku2.TabIndex = 2349
        Me.lblYokukiKurikoshiGaku2.Text = "(25)－(26)"
        '
        'linYokukiKurikoshiGaku
        '
        Me.linYokukiKurikoshiGaku.LineType = Framework.UI.JalnorexLine.LineTypes.Column_Type1
        Me.linYokukiKurikoshiGaku.Location = New System.Drawing.Point(596, 90)
        Me.linYokukiKurikoshiGaku.Name = "linYokukiKurikoshiGaku"
        Me.linYokukiKurikoshiGaku.Size = New System.Drawing.Size(223, 53)
        Me.linYokukiKurikoshiGaku.TabIndex = 2370
        Me.linYokukiKurikoshiGaku.TabStop = False
        Me.linYokukiKurikoshiGaku.Text = "\"
        '
        'linZenkiKurikoshiGaku
        '
        Me.linZenkiKurikoshiGaku.LineType = Framework.UI.JalnorexLine.LineTypes.Column_Type1
        Me.linZenkiKurikoshiGaku.Location = New System.Drawing.Point(156, 738)
        Me.linZenkiKurikoshiGaku.Name = "linZenkiKurikoshiGaku"
        Me.linZenkiKurikoshiGaku.Size = New System.Drawing.Size(222, 53)
        Me.linZenkiKurikoshiGaku.TabIndex = 2529
        Me.linZenkiKurikoshiGaku.TabStop = False
        Me.linZenkiKurikoshiGaku.Text = "\"
        '
        'linTokiKojoKanoGaku
        '
        Me.linTokiKojoKanoGaku.LineType = Framework.UI.JalnorexLine.LineTypes.Column_Type1
        Me.linTokiKojoKanoGaku.Location = New System.Drawing.Point(376, 738)
        Me.linTokiKojoKanoGaku.Name = "linTokiKojoKanoGaku"
        Me.linTokiKojoKanoGaku.Size = New System.Drawing.Size(222, 53)
        Me.linTokiKojoKanoGaku.TabIndex = 2530
        Me.linTokiKojoKanoGaku.TabStop = False
        Me.linTokiKojoKanoGaku.Text = "\"
        '
        'pnlMiddle
        '
        Me.pnlMiddle.Controls.Add(Me.linMiddleLeft)
        Me.pnlMiddle.Controls.Add(Me.linMiddleRight)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiSashihikiGaku)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoSashihikiGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTekiyoSashihikiGaku)
        Me.pnlMiddle.Controls.Add(Me.lblKeizokuKoyoshaKingaku2)
        Me.pnlMiddle.Controls.Add(Me.lblSashihikiGaku2)
        Me.pnlMiddle.Controls.Add(Me.lblSashihikiGaku1)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoAnteiJoseiGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKoyoAnteiJoseiGaku)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoKoyoAnteiJoseiGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTekiyoKoyoAnteiJoseiGaku)
        Me.pnlMiddle.Controls.Add(Me.lblSashihikiGakuNo)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoAnteiJoseiGakuNo)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine45)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine44)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTekiyoKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine31)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine4)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.txtJigyoNendoTsukisuBunshi)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKikanJigyoNendoTsukisu)
        Me.pnlMiddle.Controls.Add(Me.linTokuteiKikanJigyoNendo)
        Me.pnlMiddle.Controls.Add(Me.linJigyoNendoTsukisu)
        Me.pnlMiddle.Controls.Add(Me.lblJigyoNendoTsukisu2)
        Me.pnlMiddle.Controls.Add(Me.lblJigyoNendoTsukisu1)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKikanJigyoNendoTo)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoJigyoNendoTo)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKikanJigyoNendoFrom)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoJigyoNendoFrom)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine32)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine11)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine16)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine17)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine18)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine19)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine20)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine21)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine22)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine23)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKyuyoTashaShiharaiGaku)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine24)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine29)
        Me.pnlMiddle.Controls.Add(Me.txtTokuteiKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku)
        Me.pnlMiddle.Controls.Add(Me.txtTekiyoKyuyoTashaShiharaiGaku)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine33)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoshaKyuyoShikyuGaku3)
        Me.pnlMiddle.Controls.Add(Me.lblTekiyoNendoNo)
        Me.pnlMiddle.Controls.Add(Me.lblZenJigyoNendoNo)
        Me.pnlMiddle.Controls.Add(Me.lblKeizokuKoyoshaShikyu)
        Me.pnlMiddle.Controls.Add(Me.lblKeizokuKoyoshaHikaku)
        Me.pnlMiddle.Controls.Add(Me.lblTekiyoNendo)
        Me.pnlMiddle.Controls.Add(Me.lblZenJigyoNendo)
        Me.pnlMiddle.Controls.Add(Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle.Controls.Add(Me.lblJigyoNendoRenketsuNo)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoshaKyuyoShikyuGakuNo)
        Me.pnlMiddle.Controls.Add(Me.lblKeizokuKoyoshaKingakuNo)
        Me.pnlMiddle.Controls.Add(Me.lblJigyoNendoTsukisuNo)
        Me.pnlMiddle.Controls.Add(Me.lblKeizokuKoyoshaKyuyoto)
        Me.pnlMiddle.Controls.Add(Me.lblJigyoNendoRenketsu)
        Me.pnlMiddle.Controls.Add(Me.lblKeizokuKoyoshaKingaku1)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoshaKyuyoShikyuGaku1)
        Me.pnlMiddle.Controls.Add(Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoshaKyuyoShikyuGakuNo2)
        Me.pnlMiddle.Controls.Add(Me.lblTokuteiKikan)
        Me.pnlMiddle.Controls.Add(Me.lblTokuteiKikanNo)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine34)
        Me.pnlMiddle.Controls.Add(Me.lblKoyoshaKyuyoShikyuGaku2)
        Me.pnlMiddle.Controls.Add(Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine38)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine41)
        Me.pnlMiddle.Controls.Add(Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen)
        Me.pnlMiddle.Controls.Add(Me.lblTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen)
        Me.pnlMiddle.Controls.Add(Me.lblZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuYen)
        Me.pnlMiddle.Location = New System.Drawing.Point(1, 483)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(820, 520)
        Me.pnlMiddle.TabIndex = 2
        '
        'linMiddleLeft
        '
        Me.linMiddleLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.linMiddleLeft.LineType = Framework.UI.JalnorexLine.LineTypes.Row_Top
        Me.linMiddleLeft.LineWidth = 2
        Me.linMiddleLeft.Location = New System.Drawing.Point(0, 0)
        Me.linMiddleLeft.Name = "linMiddleLeft"
        Me.linMiddleLeft.Size = New System.Drawing.Size(2, 520)
        Me.linMiddleLeft.TabIndex = 2331
        Me.linMiddleLeft.TabStop = False
        '
        'linMiddleRight
        '
        Me.linMiddleRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.linMiddleRight.LineType = Framework.UI.JalnorexLine.LineTypes.Row_Top
        Me.linMiddleRight.LineWidth = 2
        Me.linMiddleRight.Location = New System.Drawing.Point(818, 0)
        Me.linMiddleRight.Name = "linMiddleRight"
        Me.linMiddleRight.Size = New System.Drawing.Size(2, 520)
        Me.linMiddleRight.TabIndex = 2330
        Me.linMiddleRight.TabStop = False
        '
        'txtTokuteiSashihikiGaku
        '
        Me.txtTokuteiSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiSashihikiGaku.CalculateValue = 0
        Me.txtTokuteiSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtTokuteiSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiSashihikiGaku.Location = New System.Drawing.Point(672, 354)
        Me.txtTokuteiSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiSashihikiGaku.Name = "txtTokuteiSashihikiGaku"
        Me.txtTokuteiSashihikiGaku.ReadOnly = True
        Me.txtTokuteiSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiSashihikiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiSashihikiGaku.TabIndex = 34
        Me.txtTokuteiSashihikiGaku.TabStop = False
        Me.txtTokuteiSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiSashihikiGaku.Value = Nothing
        '
        'txtZenJigyoNendoSashihikiGaku
        '
        Me.txtZenJigyoNendoSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenJigyoNendoSashihikiGaku.CalculateValue = 0
        Me.txtZenJigyoNendoSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtZenJigyoNendoSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoSashihikiGaku.Location = New System.Drawing.Point(490, 354)
        Me.txtZenJigyoNendoSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoSashihikiGaku.Name = "txtZenJigyoNendoSashihikiGaku"
        Me.txtZenJigyoNendoSashihikiGaku.ReadOnly = True
        Me.txtZenJigyoNendoSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoSashihikiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoSashihikiGaku.TabIndex = 27
        Me.txtZenJigyoNendoSashihikiGaku.TabStop = False
        Me.txtZenJigyoNendoSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoSashihikiGaku.Value = Nothing
        '
        'txtTekiyoSashihikiGaku
        '
        Me.txtTekiyoSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoSashihikiGaku.CalculateValue = 0
        Me.txtTekiyoSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtTekiyoSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoSashihikiGaku.Location = New System.Drawing.Point(302, 354)
        Me.txtTekiyoSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoSashihikiGaku.Name = "txtTekiyoSashihikiGaku"
        Me.txtTekiyoSashihikiGaku.ReadOnly = True
        Me.txtTekiyoSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoSashihikiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoSashihikiGaku.TabIndex = 20
        Me.txtTekiyoSashihikiGaku.TabStop = False
        Me.txtTekiyoSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoSashihikiGaku.Value = Nothing
        '
        'lblKeizokuKoyoshaKingaku2
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingaku2.Appearance = Appearance60
        Me.lblKeizokuKoyoshaKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKingaku2.JustifyFull = True
        Me.lblKeizokuKoyoshaKingaku2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKingaku2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKingaku2.Location = New System.Drawing.Point(2, 242)
        Me.lblKeizokuKoyoshaKingaku2.Name = "lblKeizokuKoyoshaKingaku2"
        Me.lblKeizokuKoyoshaKingaku2.Size = New System.Drawing.Size(82, 28)
        Me.lblKeizokuKoyoshaKingaku2.TabIndex = 2328
        Me.lblKeizokuKoyoshaKingaku2.Text = "を受ける金額"
        '
        'lblSashihikiGaku2
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblSashihikiGaku2.Appearance = Appearance61
        Me.lblSashihikiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGaku2.JustifyFull = True
        Me.lblSashihikiGaku2.JustifyPaddingLeft = 1
        Me.lblSashihikiGaku2.JustifyPaddingRight = 1
        Me.lblSashihikiGaku2.Location = New System.Drawing.Point(63, 367)
        Me.lblSashihikiGaku2.Name = "lblSashihikiGaku2"
        Me.lblSashihikiGaku2.Size = New System.Drawing.Size(125, 20)
        Me.lblSashihikiGaku2.TabIndex = 2327
        Me.lblSashihikiGaku2.Text = "(14) - (15) + (16)"
        '
        'lblSashihikiGaku1
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblSashihikiGaku1.Appearance = Appearance62
        Me.lblSashihikiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGaku1.JustifyFull = True
        Me.lblSashihikiGaku1.JustifyPaddingLeft = 1
        Me.lblSashihikiGaku1.JustifyPaddingRight = 1
        Me.lblSashihikiGaku1.Location = New System.Drawing.Point(77, 341)
        Me.lblSashihikiGaku1.Name = "lblSashihikiGaku1"
        Me.lblSashihikiGaku1.Size = New System.Drawing.Size(97, 20)
        Me.lblSashihikiGaku1.TabIndex = 2326
        Me.lblSashihikiGaku1.Text = "差引"
        '
        'lblKoyoAnteiJoseiGaku
        '
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiGaku.Appearance = Appearance63
        Me.lblKoyoAnteiJoseiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiGaku.JustifyFull = True
        Me.lblKoyoAnteiJoseiGaku.JustifyPaddingLeft = 1
        Me.lblKoyoAnteiJoseiGaku.JustifyPaddingRight = 1
        Me.lblKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(2, 271)
        Me.lblKoyoAnteiJoseiGaku.Name = "lblKoyoAnteiJoseiGaku"
        Me.lblKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(246, 60)
        Me.lblKoyoAnteiJoseiGaku.TabIndex = 2325
        Me.lblKoyoAnteiJoseiGaku.Text = "同上のうち雇用安定助成金額"
        '
        'txtTokuteiKoyoAnteiJoseiGaku
        '
        Me.txtTokuteiKoyoAnteiJoseiGaku.CalculateValue = 0
        Me.txtTokuteiKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtTokuteiKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(672, 292)
        Me.txtTokuteiKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKoyoAnteiJoseiGaku.Name = "txtTokuteiKoyoAnteiJoseiGaku"
        Me.txtTokuteiKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoAnteiJoseiGaku.TabIndex = 33
        Me.txtTokuteiKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKoyoAnteiJoseiGaku.Value = Nothing
        '
        'txtZenJigyoNendoKoyoAnteiJoseiGaku
        '
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.CalculateValue = 0
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(490, 292)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Name = "txtZenJigyoNendoKoyoAnteiJoseiGaku"
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TabIndex = 26
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Value = Nothing
        '
        'txtTekiyoKoyoAnteiJoseiGaku
        '
        Me.txtTekiyoKoyoAnteiJoseiGaku.CalculateValue = 0
        Me.txtTekiyoKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtTekiyoKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(302, 292)
        Me.txtTekiyoKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKoyoAnteiJoseiGaku.Name = "txtTekiyoKoyoAnteiJoseiGaku"
        Me.txtTekiyoKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoAnteiJoseiGaku.TabIndex = 19
        Me.txtTekiyoKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKoyoAnteiJoseiGaku.Value = Nothing
        '
        'lblSashihikiGakuNo
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblSashihikiGakuNo.Appearance = Appearance64
        Me.lblSashihikiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGakuNo.Location = New System.Drawing.Point(250, 333)
        Me.lblSashihikiGakuNo.Name = "lblSashihikiGakuNo"
        Me.lblSashihikiGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblSashihikiGakuNo.TabIndex = 2318
        Me.lblSashihikiGakuNo.Text = "17"
        '
        'lblKoyoAnteiJoseiGakuNo
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiGakuNo.Appearance = Appearance65
        Me.lblKoyoAnteiJoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiGakuNo.Location = New System.Drawing.Point(250, 271)
        Me.lblKoyoAnteiJoseiGakuNo.Name = "lblKoyoAnteiJoseiGakuNo"
        Me.lblKoyoAnteiJoseiGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoAnteiJoseiGakuNo.TabIndex = 2317
        Me.lblKoyoAnteiJoseiGakuNo.Text = "16"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Row_Type1
        Me.JalnorexLine45.Location = New System.Drawing.Point(1, 332)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine45.TabIndex = 2316
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Row_Type1
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 393)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine44.TabIndex = 2315
        Me.JalnorexLine44.TabStop = False
        '
        'txtZenJigyoNendoKoyoshaKyuyoShikyuGaku
        '
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.CalculateValue = 0
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.BlankWhenOutOfLimit
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(490, 168)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Name = "txtZenJigyoNendoKoyoshaKyuyoShikyuGaku"
    End Sub

End Class
