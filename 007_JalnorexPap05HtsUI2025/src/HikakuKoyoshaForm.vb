Partial Public Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

#Region "Designer"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKoyoshaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoyoshaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaShiharaiGaku.TabIndex = 1
        Me.txtKoyoshaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoyoshaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoshaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine96.Location = New System.Drawing.Point(1, 354)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine96.TabIndex = 2187
        Me.JalnorexLine96.TabStop = False
        '
        'lblKoyoshaShiharaiGaku2
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblKoyoshaShiharaiGaku2.Appearance = Appearance85
        Me.lblKoyoshaShiharaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaShiharaiGaku2.JustifyFull = True
        Me.lblKoyoshaShiharaiGaku2.Location = New System.Drawing.Point(164, 59)
        Me.lblKoyoshaShiharaiGaku2.Name = "lblKoyoshaShiharaiGaku2"
        Me.lblKoyoshaShiharaiGaku2.Size = New System.Drawing.Size(164, 20)
        Me.lblKoyoshaShiharaiGaku2.TabIndex = 2349
        Me.lblKoyoshaShiharaiGaku2.Text = "他の者から支払を受ける金額"
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine60)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine59)
        Me.pnlBottom.Controls.Add(Me.linBottomLeft)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKunrenhi2)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuKunrenhi)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine9)
        Me.pnlBottom.Controls.Add(Me.linHikakuKyoikuJigyoTsukisuHyphen2)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine10)
        Me.pnlBottom.Controls.Add(Me.lblChoseiTaishoNendo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2)
        Me.pnlBottom.Controls.Add(Me.linHikakuKyoikuJigyoTsukisuHyphen)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuJigyoTsukisu2)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuJigyoTsukisu1)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine13)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKunrenhi1)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoTsukisuBunshi2)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoTsukisuBunshi1)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoTsukisuBunbo2)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoTsukisuBunbo1)
        Me.pnlBottom.Controls.Add(Me.linHikakuKyoikuJigyoTsukisuHyphen1)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoNendoTo2)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoNendoTo1)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoNendoFrom2)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuJigyoNendoFrom1)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine75)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine76)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine78)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine80)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine81)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine82)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine85)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuKyoikuKunrenhi2)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine86)
        Me.pnlBottom.Controls.Add(Me.txtHikakuKyoikuKyoikuKunrenhi1)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine88)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKyoikuKunrenhiNo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuJigyoTsukisuNo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuJigyoNendo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKyoikuKunrenhi)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi1)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiYen)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKyoikuKunrenhiYen)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiNo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuKunrenhiNo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoikuJigyoNendoNo)
        Me.pnlBottom.Controls.Add(Me.lblHikakuKyoiku)
        Me.pnlBottom.Location = New System.Drawing.Point(1, 1002)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(820, 364)
        Me.pnlBottom.TabIndex = 3
        '
        'txtHikakuKyoikuKaiteiKyoikuKunrenhi2
        '
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Location = New System.Drawing.Point(664, 203)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Name = "txtHikakuKyoikuKaiteiKyoikuKunrenhi2"
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.ReadOnly = True
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.TabIndex = 49
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.TabStop = False
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.Value = Nothing
        '
        'txtHikakuKyoikuKaiteiKyoikuKunrenhi1
        '
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Location = New System.Drawing.Point(664, 139)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Name = "txtHikakuKyoikuKaiteiKyoikuKunrenhi1"
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.ReadOnly = True
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.TabIndex = 43
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.TabStop = False
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(2, 363)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine60.TabIndex = 2330
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.LineWidth = 2
        Me.JalnorexLine59.Location = New System.Drawing.Point(818, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(2, 364)
        Me.JalnorexLine59.TabIndex = 2329
        Me.JalnorexLine59.TabStop = False
        '
        'linBottomLeft
        '
        Me.linBottomLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.linBottomLeft.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linBottomLeft.LineWidth = 2
        Me.linBottomLeft.Location = New System.Drawing.Point(0, 0)
        Me.linBottomLeft.Name = "linBottomLeft"
        Me.linBottomLeft.Size = New System.Drawing.Size(2, 364)
        Me.linBottomLeft.TabIndex = 2328
        Me.linBottomLeft.TabStop = False
        '
        'lblHikakuKyoikuKunrenhi2
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuKunrenhi2.Appearance = Appearance84
        Me.lblHikakuKyoikuKunrenhi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuKunrenhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKunrenhi2.Location = New System.Drawing.Point(220, 332)
        Me.lblHikakuKyoikuKunrenhi2.Name = "lblHikakuKyoikuKunrenhi2"
        Me.lblHikakuKyoikuKunrenhi2.Size = New System.Drawing.Size(183, 20)
        Me.lblHikakuKyoikuKunrenhi2.TabIndex = 2327
        Me.lblHikakuKyoikuKunrenhi2.Text = "(23の計)÷(調整対象年度数)"
        '
        'txtHikakuKyoikuKunrenhi
        '
        Me.txtHikakuKyoikuKunrenhi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKunrenhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuKunrenhi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuKunrenhi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKunrenhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKunrenhi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKunrenhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuKunrenhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKunrenhi.Location = New System.Drawing.Point(664, 322)
        Me.txtHikakuKyoikuKunrenhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyoikuKunrenhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyoikuKunrenhi.Name = "txtHikakuKyoikuKunrenhi"
        Me.txtHikakuKyoikuKunrenhi.ReadOnly = True
        Me.txtHikakuKyoikuKunrenhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyoikuKunrenhi.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyoikuKunrenhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKunrenhi.TabIndex = 51
        Me.txtHikakuKyoikuKunrenhi.TabStop = False
        Me.txtHikakuKyoikuKunrenhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyoikuKunrenhi.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(615, 298)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 66)
        Me.JalnorexLine9.TabIndex = 2325
        Me.JalnorexLine9.TabStop = False
        '
        'linHikakuKyoikuJigyoTsukisuHyphen2
        '
        Me.linHikakuKyoikuJigyoTsukisuHyphen2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linHikakuKyoikuJigyoTsukisuHyphen2.Location = New System.Drawing.Point(527, 213)
        Me.linHikakuKyoikuJigyoTsukisuHyphen2.Name = "linHikakuKyoikuJigyoTsukisuHyphen2"
        Me.linHikakuKyoikuJigyoTsukisuHyphen2.Size = New System.Drawing.Size(35, 1)
        Me.linHikakuKyoikuJigyoTsukisuHyphen2.TabIndex = 2322
        Me.linHikakuKyoikuJigyoTsukisuHyphen2.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(24, 116)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 128)
        Me.JalnorexLine10.TabIndex = 2321
        Me.JalnorexLine10.TabStop = False
        '
        'lblChoseiTaishoNendo
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblChoseiTaishoNendo.Appearance = Appearance88
        Me.lblChoseiTaishoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiTaishoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiTaishoNendo.Location = New System.Drawing.Point(2, 117)
        Me.lblChoseiTaishoNendo.Name = "lblChoseiTaishoNendo"
        Me.lblChoseiTaishoNendo.Size = New System.Drawing.Size(22, 124)
        Me.lblChoseiTaishoNendo.TabIndex = 2320
        Me.lblChoseiTaishoNendo.Text = "調整対象年度"
        '
        'lblHikakuKyoikuKaiteiKyoikuKunrenhi2
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.Appearance = Appearance89
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.Location = New System.Drawing.Point(647, 74)
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.Name = "lblHikakuKyoikuKaiteiKyoikuKunrenhi2"
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.Size = New System.Drawing.Size(160, 18)
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.TabIndex = 2319
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhi2.Text = "(21)×(22)"
        '
        'linHikakuKyoikuJigyoTsukisuHyphen
        '
        Me.linHikakuKyoikuJigyoTsukisuHyphen.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linHikakuKyoikuJigyoTsukisuHyphen.Location = New System.Drawing.Point(463, 62)
        Me.linHikakuKyoikuJigyoTsukisuHyphen.Name = "linHikakuKyoikuJigyoTsukisuHyphen"
        Me.linHikakuKyoikuJigyoTsukisuHyphen.Size = New System.Drawing.Size(162, 1)
        Me.linHikakuKyoikuJigyoTsukisuHyphen.TabIndex = 2318
        Me.linHikakuKyoikuJigyoTsukisuHyphen.TabStop = False
        '
        'lblHikakuKyoikuJigyoTsukisu2
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuJigyoTsukisu2.Appearance = Appearance91
        Me.lblHikakuKyoikuJigyoTsukisu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuJigyoTsukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuJigyoTsukisu2.Location = New System.Drawing.Point(468, 65)
        Me.lblHikakuKyoikuJigyoTsukisu2.Name = "lblHikakuKyoikuJigyoTsukisu2"
        Me.lblHikakuKyoikuJigyoTsukisu2.Size = New System.Drawing.Size(151, 20)
        Me.lblHikakuKyoikuJigyoTsukisu2.TabIndex = 2315
        Me.lblHikakuKyoikuJigyoTsukisu2.Text = "(20)の事業年度の月数"
        '
        'lblHikakuKyoikuJigyoTsukisu1
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuJigyoTsukisu1.Appearance = Appearance92
        Me.lblHikakuKyoikuJigyoTsukisu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuJigyoTsukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuJigyoTsukisu1.Location = New System.Drawing.Point(492, 42)
        Me.lblHikakuKyoikuJigyoTsukisu1.Name = "lblHikakuKyoikuJigyoTsukisu1"
        Me.lblHikakuKyoikuJigyoTsukisu1.Size = New System.Drawing.Size(104, 20)
        Me.lblHikakuKyoikuJigyoTsukisu1.TabIndex = 2316
        Me.lblHikakuKyoikuJigyoTsukisu1.Text = "適用年度の月数"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(1, 298)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine13.TabIndex = 2308
        Me.JalnorexLine13.TabStop = False
        '
        'lblHikakuKyoikuKunrenhi1
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuKunrenhi1.Appearance = Appearance93
        Me.lblHikakuKyoikuKunrenhi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuKunrenhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKunrenhi1.JustifyFull = True
        Me.lblHikakuKyoikuKunrenhi1.JustifyPaddingLeft = 1
        Me.lblHikakuKyoikuKunrenhi1.JustifyPaddingRight = 1
        Me.lblHikakuKyoikuKunrenhi1.Location = New System.Drawing.Point(14, 308)
        Me.lblHikakuKyoikuKunrenhi1.Name = "lblHikakuKyoikuKunrenhi1"
        Me.lblHikakuKyoikuKunrenhi1.Size = New System.Drawing.Size(589, 20)
        Me.lblHikakuKyoikuKunrenhi1.TabIndex = 2305
        Me.lblHikakuKyoikuKunrenhi1.Text = "比較教育訓練費の額"
        '
        'lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Appearance = Appearance94
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Location = New System.Drawing.Point(304, 245)
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Name = "lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal"
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Size = New System.Drawing.Size(28, 52)
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.TabIndex = 2305
        Me.lblHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Text = "計"
        '
        'txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal
        '
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Location = New System.Drawing.Point(664, 261)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Name = "txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal"
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.ReadOnly = True
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.TabIndex = 50
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.TabStop = False
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.Value = Nothing
        '
        'txtHikakuKyoikuJigyoTsukisuBunshi2
        '
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Location = New System.Drawing.Point(533, 191)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Name = "txtHikakuKyoikuJigyoTsukisuBunshi2"
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.ReadOnly = True
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Size = New System.Drawing.Size(23, 18)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.TabIndex = 47
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.TabStop = False
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.Value = Nothing
        '
        'txtHikakuKyoikuJigyoTsukisuBunshi1
        '
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Location = New System.Drawing.Point(533, 127)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Name = "txtHikakuKyoikuJigyoTsukisuBunshi1"
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.ReadOnly = True
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Size = New System.Drawing.Size(23, 18)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.TabIndex = 41
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.TabStop = False
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.Value = Nothing
        '
        'txtHikakuKyoikuJigyoTsukisuBunbo2
        '
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.Location = New System.Drawing.Point(533, 217)
    End Sub

#End Region

End Class
