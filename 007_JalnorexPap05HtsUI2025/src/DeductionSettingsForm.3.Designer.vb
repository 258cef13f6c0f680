Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTekiyoKoyoAnteiJoseiGaku
        '
        Me.txtTekiyoKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKoyoAnteiJoseiGaku.TabIndex = 3
        Me.txtTekiyoKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKoyoAnteiJoseiGaku.Value = Nothing
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 332)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine46.TabIndex = 2316
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(1, 393)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine54.TabIndex = 2315
        Me.JalnorexLine54.TabStop = False
        '
        'txtZenJigyoNendoKoyoshaKyuyoShikyuGaku
        '
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(490, 168)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Name = "txtZenJigyoNendoKoyoshaKyuyoShikyuGaku"
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TabIndex = 8
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtTekiyoKoyoshaKyuyoShikyuGaku
        '
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(302, 168)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Name = "txtTekiyoKoyoshaKyuyoShikyuGaku"
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TabIndex = 1
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine57.TabIndex = 2280
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.Location = New System.Drawing.Point(1, 517)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine73.TabIndex = 2295
        Me.JalnorexLine73.TabStop = False
        '
        'txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(490, 477)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 12
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTokuteiKikanJigyoNendoTsukisuBunshi
        '
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Location = New System.Drawing.Point(724, 401)
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Name = "txtTokuteiKikanJigyoNendoTsukisuBunshi"
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.ReadOnly = True
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Size = New System.Drawing.Size(23, 18)
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.TabIndex = 19
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.TabStop = False
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanJigyoNendoTsukisuBunshi.Value = Nothing
        '
        'txtTokuteiKikanJigyoNendoTsukisuBunbo
        '
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Location = New System.Drawing.Point(724, 427)
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Name = "txtTokuteiKikanJigyoNendoTsukisuBunbo"
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Size = New System.Drawing.Size(23, 18)
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.TabIndex = 20
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanJigyoNendoTsukisuBunbo.Value = Nothing
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.Location = New System.Drawing.Point(718, 423)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine75.TabIndex = 2291
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(65, 423)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(120, 1)
        Me.JalnorexLine77.TabIndex = 2288
        Me.JalnorexLine77.TabStop = False
        '
        'lblTokuteiKikanJigyoNendoTsukisu2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanJigyoNendoTsukisu2.Appearance = Appearance4
        Me.lblTokuteiKikanJigyoNendoTsukisu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikanJigyoNendoTsukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanJigyoNendoTsukisu2.Location = New System.Drawing.Point(69, 427)
        Me.lblTokuteiKikanJigyoNendoTsukisu2.Name = "lblTokuteiKikanJigyoNendoTsukisu2"
        Me.lblTokuteiKikanJigyoNendoTsukisu2.Size = New System.Drawing.Size(112, 20)
        Me.lblTokuteiKikanJigyoNendoTsukisu2.TabIndex = 2286
        Me.lblTokuteiKikanJigyoNendoTsukisu2.Text = "(   の3)の月数"
        '
        'lblTokuteiKikanJigyoNendoTsukisu1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTokuteiKikanJigyoNendoTsukisu1.Appearance = Appearance3
        Me.lblTokuteiKikanJigyoNendoTsukisu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikanJigyoNendoTsukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKikanJigyoNendoTsukisu1.JustifyFull = True
        Me.lblTokuteiKikanJigyoNendoTsukisu1.Location = New System.Drawing.Point(69, 401)
        Me.lblTokuteiKikanJigyoNendoTsukisu1.Name = "lblTokuteiKikanJigyoNendoTsukisu1"
        Me.lblTokuteiKikanJigyoNendoTsukisu1.Size = New System.Drawing.Size(112, 20)
        Me.lblTokuteiKikanJigyoNendoTsukisu1.TabIndex = 2287
        Me.lblTokuteiKikanJigyoNendoTsukisu1.Text = "適用年度の月数"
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
        Me.txtTokuteiKikanJigyoNendoTo.Location = New System.Drawing.Point(658, 118)
        Me.txtTokuteiKikanJigyoNendoTo.Month = 0
        Me.txtTokuteiKikanJigyoNendoTo.Name = "txtTokuteiKikanJigyoNendoTo"
        Me.txtTokuteiKikanJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtTokuteiKikanJigyoNendoTo.TabIndex = 14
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
        Me.txtZenJigyoNendoJigyoNendoTo.Location = New System.Drawing.Point(480, 118)
        Me.txtZenJigyoNendoJigyoNendoTo.Month = 0
        Me.txtZenJigyoNendoJigyoNendoTo.Name = "txtZenJigyoNendoJigyoNendoTo"
        Me.txtZenJigyoNendoJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtZenJigyoNendoJigyoNendoTo.TabIndex = 7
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
        Me.txtTokuteiKikanJigyoNendoFrom.TabIndex = 13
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
        Me.txtZenJigyoNendoJigyoNendoFrom.TabIndex = 6
        Me.txtZenJigyoNendoJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoFrom.Year = 0
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine78.Location = New System.Drawing.Point(640, 46)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 471)
        Me.JalnorexLine78.TabIndex = 2282
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(270, 57)
        Me.JalnorexLine80.TabIndex = 2224
        Me.JalnorexLine80.TabStop = False
        Me.JalnorexLine80.Text = "\"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine81.Location = New System.Drawing.Point(0, 26)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine81.TabIndex = 2118
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(248, 83)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 434)
        Me.JalnorexLine82.TabIndex = 2220
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(270, 26)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 491)
        Me.JalnorexLine83.TabIndex = 2225
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 84)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine84.TabIndex = 2226
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(1, 146)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine86.TabIndex = 2227
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine92.Location = New System.Drawing.Point(1, 208)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine92.TabIndex = 2228
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(1, 270)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine103.TabIndex = 2229
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine105.Location = New System.Drawing.Point(460, 26)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(1, 491)
        Me.JalnorexLine105.TabIndex = 2230
        Me.JalnorexLine105.TabStop = False
        '
        'txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 477)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 21
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(302, 477)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 5
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTokuteiKyuyoTashaShiharaiGaku
        '
        Me.txtTokuteiKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(672, 230)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Name = "txtTokuteiKyuyoTashaShiharaiGaku"

    End Sub

End Class
