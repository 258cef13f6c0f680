Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()


        '≪ lblHikakuKokunaiKyuyoShikyuGaku2 の設定 ≫  
        Dim lblHikakuKokunaiKyuyoShikyuGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHikakuKokunaiKyuyoShikyuGaku2_Appearance.TextHAlignAsString = "Left"
        lblHikakuKokunaiKyuyoShikyuGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.Appearance = lblHikakuKokunaiKyuyoShikyuGaku2_Appearance
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.JustifyFull = True
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.Location = New System.Drawing.Point(168, 62)
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.Name = "lblHikakuKokunaiKyuyoShikyuGaku2"
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.Size = New System.Drawing.Size(123, 18)
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.TabIndex = 2345
        Me.lblHikakuKokunaiKyuyoShikyuGaku2.Text = "給与等の支給額"

        '≪ lblHikakuJigyoNendo1 の設定 ≫  
        Dim lblHikakuJigyoNendo1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHikakuJigyoNendo1_Appearance.TextHAlignAsString = "Center"
        lblHikakuJigyoNendo1_Appearance.TextVAlignAsString = "Middle"
        Me.lblHikakuJigyoNendo1.Appearance = lblHikakuJigyoNendo1_Appearance
        Me.lblHikakuJigyoNendo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuJigyoNendo1.JustifyFull = True
        Me.lblHikakuJigyoNendo1.Location = New System.Drawing.Point(15, 52)
        Me.lblHikakuJigyoNendo1.Name = "lblHikakuJigyoNendo1"
        Me.lblHikakuJigyoNendo1.Size = New System.Drawing.Size(135, 18)
        Me.lblHikakuJigyoNendo1.TabIndex = 2343
        Me.lblHikakuJigyoNendo1.Text = "前事業年度等"

        '≪ JalnorexLine20 の設定 ≫  
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(721, 147)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine20.TabIndex = 2342
        Me.JalnorexLine20.TabStop = False

        '≪ txtHikakuJigyoTsukisuBunshi の設定 ≫  
        Me.txtHikakuJigyoTsukisuBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuJigyoTsukisuBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuJigyoTsukisuBunshi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuJigyoTsukisuBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuJigyoTsukisuBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuJigyoTsukisuBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuJigyoTsukisuBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuJigyoTsukisuBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuJigyoTsukisuBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuJigyoTsukisuBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuJigyoTsukisuBunshi.Location = New System.Drawing.Point(727, 125)
        Me.txtHikakuJigyoTsukisuBunshi.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtHikakuJigyoTsukisuBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuJigyoTsukisuBunshi.Name = "txtHikakuJigyoTsukisuBunshi"
        Me.txtHikakuJigyoTsukisuBunshi.ReadOnly = True
        Me.txtHikakuJigyoTsukisuBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuJigyoTsukisuBunshi.Size = New System.Drawing.Size(23, 18)
        Me.txtHikakuJigyoTsukisuBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuJigyoTsukisuBunshi.TabIndex = 9
        Me.txtHikakuJigyoTsukisuBunshi.TabStop = False
        Me.txtHikakuJigyoTsukisuBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuJigyoTsukisuBunshi.Value = Nothing

        '≪ txtHikakuJigyoTsukisuBunbo の設定 ≫  
        Me.txtHikakuJigyoTsukisuBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuJigyoTsukisuBunbo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuJigyoTsukisuBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuJigyoTsukisuBunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuJigyoTsukisuBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuJigyoTsukisuBunbo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuJigyoTsukisuBunbo.Location = New System.Drawing.Point(727, 151)
        Me.txtHikakuJigyoTsukisuBunbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHikakuJigyoTsukisuBunbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuJigyoTsukisuBunbo.Name = "txtHikakuJigyoTsukisuBunbo"
        Me.txtHikakuJigyoTsukisuBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuJigyoTsukisuBunbo.Size = New System.Drawing.Size(23, 18)
        Me.txtHikakuJigyoTsukisuBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuJigyoTsukisuBunbo.TabIndex = 10
        Me.txtHikakuJigyoTsukisuBunbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuJigyoTsukisuBunbo.Value = Nothing

        '≪ txtHikakuKoyoAnteiJoseiKingaku の設定 ≫  
        Me.txtHikakuKoyoAnteiJoseiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoAnteiJoseiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKoyoAnteiJoseiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoAnteiJoseiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoAnteiJoseiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoAnteiJoseiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoAnteiJoseiKingaku.Location = New System.Drawing.Point(508, 152)
        Me.txtHikakuKoyoAnteiJoseiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoAnteiJoseiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoAnteiJoseiKingaku.Name = "txtHikakuKoyoAnteiJoseiKingaku"
        Me.txtHikakuKoyoAnteiJoseiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoAnteiJoseiKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoAnteiJoseiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoAnteiJoseiKingaku.TabIndex = 8
        Me.txtHikakuKoyoAnteiJoseiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikakuKoyoAnteiJoseiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoAnteiJoseiKingaku.Value = Nothing

        '≪ txtHikakuKoyoAnteiJoseiKingakuSoto の設定 ≫  
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Location = New System.Drawing.Point(508, 125)
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Name = "txtHikakuKoyoAnteiJoseiKingakuSoto"
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.TabIndex = 7
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoAnteiJoseiKingakuSoto.Value = Nothing

        '≪ txtHikakuKyuyoShiharaiKinGakuSoto の設定 ≫  
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Location = New System.Drawing.Point(344, 125)
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Name = "txtHikakuKyuyoShiharaiKinGakuSoto"
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.TabIndex = 5
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyuyoShiharaiKinGakuSoto.Value = Nothing

        '≪ txtHikakuKyuyoShiharaiKinGaku の設定 ≫  
        Me.txtHikakuKyuyoShiharaiKinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyuyoShiharaiKinGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKyuyoShiharaiKinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKyuyoShiharaiKinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyuyoShiharaiKinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyuyoShiharaiKinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKyuyoShiharaiKinGaku.Location = New System.Drawing.Point(344, 152)
        Me.txtHikakuKyuyoShiharaiKinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyuyoShiharaiKinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyuyoShiharaiKinGaku.Name = "txtHikakuKyuyoShiharaiKinGaku"
        Me.txtHikakuKyuyoShiharaiKinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyuyoShiharaiKinGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyuyoShiharaiKinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyuyoShiharaiKinGaku.TabIndex = 6
        Me.txtHikakuKyuyoShiharaiKinGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikakuKyuyoShiharaiKinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyuyoShiharaiKinGaku.Value = Nothing

        '≪ txtHikakuKokunaiKyuyoShikyuGakuSoto の設定 ≫  
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Location = New System.Drawing.Point(180, 125)
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Name = "txtHikakuKokunaiKyuyoShikyuGakuSoto"
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.TabIndex = 3
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKokunaiKyuyoShikyuGakuSoto.Value = Nothing

        '≪ txtHikakuKokunaiKyuyoShikyuGaku の設定 ≫  
        Me.txtHikakuKokunaiKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKokunaiKyuyoShikyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKokunaiKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKokunaiKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Location = New System.Drawing.Point(180, 152)
        Me.txtHikakuKokunaiKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKokunaiKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Name = "txtHikakuKokunaiKyuyoShikyuGaku"
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKokunaiKyuyoShikyuGaku.TabIndex = 4
        Me.txtHikakuKokunaiKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikakuKokunaiKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKokunaiKyuyoShikyuGaku.Value = Nothing

        '≪ JalnorexLine21 の設定 ≫  
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(640, 178)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 134)
        Me.JalnorexLine21.TabIndex = 2333
        Me.JalnorexLine21.TabStop = False

        '≪ JalnorexLine22 の設定 ≫  
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(164, 26)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine22.TabIndex = 2330
        Me.JalnorexLine22.TabStop = False

        '≪ linMiddle2Right の設定 ≫  
        Me.linMiddle2Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.linMiddle2Right.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linMiddle2Right.Location = New System.Drawing.Point(819, 0)
        Me.linMiddle2Right.Name = "linMiddle2Right"
        Me.linMiddle2Right.Size = New System.Drawing.Size(1, 312)
        Me.linMiddle2Right.TabIndex = 2329
        Me.linMiddle2Right.TabStop = False

        '≪ JalnorexLine37 の設定 ≫  
        Me.JalnorexLine37.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 312)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine37.TabIndex = 2310
        Me.JalnorexLine37.TabStop = False

        '≪ linMiddle2Top の設定 ≫  
        Me.linMiddle2Top.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linMiddle2Top.Location = New System.Drawing.Point(0, 0)
        Me.linMiddle2Top.Name = "linMiddle2Top"
        Me.linMiddle2Top.Size = New System.Drawing.Size(820, 1)
        Me.linMiddle2Top.TabIndex = 2280
        Me.linMiddle2Top.TabStop = False

        '≪ JalnorexLine38 の設定 ≫  
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, 544)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine38.TabIndex = 2309
        Me.JalnorexLine38.TabStop = False

        '≪ txtHikakuJigyoNendoTo の設定 ≫  
        Me.txtHikakuJigyoNendoTo.ButtonWidth = 14
        Me.txtHikakuJigyoNendoTo.Day = 0
        Me.txtHikakuJigyoNendoTo.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtHikakuJigyoNendoTo.Era = "令和"
        Me.txtHikakuJigyoNendoTo.EraNumber = 5
        Me.txtHikakuJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtHikakuJigyoNendoTo.EraSetting = True
        Me.txtHikakuJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuJigyoNendoTo.Location = New System.Drawing.Point(10, 149)
        Me.txtHikakuJigyoNendoTo.Month = 0
        Me.txtHikakuJigyoNendoTo.Name = "txtHikakuJigyoNendoTo"
        Me.txtHikakuJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtHikakuJigyoNendoTo.TabIndex = 2
        Me.txtHikakuJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtHikakuJigyoNendoTo.Year = 0

        '≪ txtHikakuJigyoNendoFrom の設定 ≫  
        Me.txtHikakuJigyoNendoFrom.ButtonWidth = 14
        Me.txtHikakuJigyoNendoFrom.Day = 0
        Me.txtHikakuJigyoNendoFrom.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtHikakuJigyoNendoFrom.Era = "令和"
        Me.txtHikakuJigyoNendoFrom.EraNumber = 5
        Me.txtHikakuJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtHikakuJigyoNendoFrom.EraSetting = True
        Me.txtHikakuJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuJigyoNendoFrom.Location = New System.Drawing.Point(10, 122)
        Me.txtHikakuJigyoNendoFrom.Month = 0
        Me.txtHikakuJigyoNendoFrom.Name = "txtHikakuJigyoNendoFrom"
        Me.txtHikakuJigyoNendoFrom.Size = New System.Drawing.Size(144, 23)
        Me.txtHikakuJigyoNendoFrom.TabIndex = 1
        Me.txtHikakuJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtHikakuJigyoNendoFrom.Year = 0

        '≪ JalnorexLine45 の設定 ≫  
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(656, 26)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine45.TabIndex = 2282
        Me.JalnorexLine45.TabStop = False

        '≪ JalnorexLine59 の設定 ≫  
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(1, 26)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine59.TabIndex = 2118
        Me.JalnorexLine59.TabStop = False

        '≪ JalnorexLine60 の設定 ≫  
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(618, 178)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 134)
        Me.JalnorexLine60.TabIndex = 2220
        Me.JalnorexLine60.TabStop = False

        '≪ JalnorexLine67 の設定 ≫  
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(328, 26)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine67.TabIndex = 2225
        Me.JalnorexLine67.TabStop = False

        '≪ JalnorexLine68 の設定 ≫  
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(1, 116)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine68.TabIndex = 2226
        Me.JalnorexLine68.TabStop = False

        '≪ JalnorexLine69 の設定 ≫  
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(1, 178)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine69.TabIndex = 2227
        Me.JalnorexLine69.TabStop = False

        '≪ JalnorexLine72 の設定 ≫  
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(1, 245)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine72.TabIndex = 2228
        Me.JalnorexLine72.TabStop = False

        '≪ JalnorexLine74 の設定 ≫  
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine74.Location = New System.Drawing.Point(1, 322)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine74.TabIndex = 2229
        Me.JalnorexLine74.TabStop = False

        '≪ JalnorexLine76 の設定 ≫  
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine76.Location = New System.Drawing.Point(492, 26)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine76.TabIndex = 2230
        Me.JalnorexLine76.TabStop = False

        '≪ JalnorexLine79 の設定 ≫  
        Me.JalnorexLine79.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine79.Location = New System.Drawing.Point(1, 98)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine79.TabIndex = 2258
        Me.JalnorexLine79.TabStop = False

        '≪ lblHikakuKoyoshaKyuyoGakuYen の設定 ≫  
        Me.lblHikakuKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim lblHikakuKoyoshaKyuyoGakuYen_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHikakuKoyoshaKyuyoGakuYen_Appearance.TextHAlignAsString = "Center"
        lblHikakuKoyoshaKyuyoGakuYen_Appearance.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKyuyoGakuYen.Appearance = lblHikakuKoyoshaKyuyoGakuYen_Appearance
        Me.lblHikakuKoyoshaKyuyoGakuYen.AutoSize = True
        Me.lblHikakuKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(798, 182)
        Me.lblHikakuKoyoshaKyuyoGakuYen.Name = "lblHikakuKoyoshaKyuyoGakuYen"
        Me.lblHikakuKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKoyoshaKyuyoGakuYen.TabIndex = 0
        Me.lblHikakuKoyoshaKyuyoGakuYen.Text = "円"

        '≪ lblHikakuKyuyo の設定 ≫  
        Dim lblHikakuKyuyo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHikakuKyuyo_Appearance.TextHAlignAsString = "Center"
        lblHikakuKyuyo_Appearance.TextVAlignAsString = "Middle"
        Me.lblHikakuKyuyo.Appearance = lblHikakuKyuyo_Appearance
        Me.lblHikakuKyuyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyuyo.JustifyFull = True
        Me.lblHikakuKyuyo.JustifyPaddingLeft = 100
        Me.lblHikakuKyuyo.JustifyPaddingRight = 100
        Me.lblHikakuKyuyo.Location = New System.Drawing.Point(2, 2)
        Me.lblHikakuKyuyo.Name = "lblHikakuKyuyo"
        Me.lblHikakuKyuyo.Size = New System.Drawing.Size(816, 24)
        Me.lblHikakuKyuyo.TabIndex = 0
        Me.lblHikakuKyuyo.Text = "比較雇用者給与等支給額及び調整比較雇用者給与等支給額の計算"

        '≪ pnlMiddle3 の設定 ≫  
        Me.pnlMiddle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle3.Controls.Add(Me.lblKokunaiKoyoshaKyuyoGakuYen)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoshaKyuyotouShikyuGakuYen)
        Me.pnlMiddle3.Controls.Add(Me.lblKyuyoShiharaiKinGakuYen)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoshaKyuyotouShikyuGaku3)
        Me.pnlMiddle3.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuGaku3)
        Me.pnlMiddle3.Controls.Add(Me.lblKokunaiKoyoshaKyuyoGaku2)
        Me.pnlMiddle3.Controls.Add(Me.txtKoyoshaKyuyotouShikyuGaku)
        Me.pnlMiddle3.Controls.Add(Me.txtKoyoAnteiJoseiKingaku)
        Me.pnlMiddle3.Controls.Add(Me.lblKyuyoShiharaiKinGakuNo)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine3)
        Me.pnlMiddle3.Controls.Add(Me.linMiddle1Right)
        Me.pnlMiddle3.Controls.Add(Me.JalnorexLine4)
        Me.pnlMiddle3.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuGaku2)
        Me.pnlMiddle3.Controls.Add(Me.lblKoyoAnteiJoseiKingaku)

    End Sub

End Class
