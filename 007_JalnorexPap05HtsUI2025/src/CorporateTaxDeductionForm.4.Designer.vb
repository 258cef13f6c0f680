Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(393, 1)
        Me.JalnorexLine17.TabIndex = 265
        Me.JalnorexLine17.TabStop = False
        '
        'lblYen2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance18
        Me.lblYen2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(804, 339)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(14, 14)
        Me.lblYen2.TabIndex = 264
        Me.lblYen2.Text = "円"
        '
        'lblYen1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance20
        Me.lblYen1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(396, 338)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(14, 14)
        Me.lblYen1.TabIndex = 263
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine16.Location = New System.Drawing.Point(24, 334)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine16.TabIndex = 262
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine15.Location = New System.Drawing.Point(672, 334)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine15.TabIndex = 261
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine14.Location = New System.Drawing.Point(440, 334)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 300)
        Me.JalnorexLine14.TabIndex = 260
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine13.Location = New System.Drawing.Point(264, 334)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine13.TabIndex = 259
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine12.Location = New System.Drawing.Point(288, 334)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine12.TabIndex = 258
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine10.Location = New System.Drawing.Point(696, 334)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine10.TabIndex = 257
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine8.Location = New System.Drawing.Point(416, 334)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine8.TabIndex = 256
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_SOLID
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 334)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine4.TabIndex = 255
        Me.JalnorexLine4.TabStop = False
        '
        'txtYokukiChoka2JigyoNendoTo
        '
        Me.txtYokukiChoka2JigyoNendoTo.ButtonWidth = 21
        Me.txtYokukiChoka2JigyoNendoTo.CmbEraWidth = 21
        Me.txtYokukiChoka2JigyoNendoTo.Day = 0
        Me.txtYokukiChoka2JigyoNendoTo.DefaultValue = New Date(0L)
        Me.txtYokukiChoka2JigyoNendoTo.Era = "令和"
        Me.txtYokukiChoka2JigyoNendoTo.EraNumber = 5
        Me.txtYokukiChoka2JigyoNendoTo.EraRangeDate = New Date(0L)
        Me.txtYokukiChoka2JigyoNendoTo.EraSetting = True
        Me.txtYokukiChoka2JigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka2JigyoNendoTo.Location = New System.Drawing.Point(8, 935)
        Me.txtYokukiChoka2JigyoNendoTo.Month = 0
        Me.txtYokukiChoka2JigyoNendoTo.Name = "txtYokukiChoka2JigyoNendoTo"
        Me.txtYokukiChoka2JigyoNendoTo.Size = New System.Drawing.Size(176, 23)
        Me.txtYokukiChoka2JigyoNendoTo.TabIndex = 20
        Me.txtYokukiChoka2JigyoNendoTo.Value = New Date(0L)
        Me.txtYokukiChoka2JigyoNendoTo.Year = 0
        '
        'txtYokukiChoka2JigyoNendoFrom
        '
        Me.txtYokukiChoka2JigyoNendoFrom.ButtonWidth = 21
        Me.txtYokukiChoka2JigyoNendoFrom.CmbEraWidth = 21
        Me.txtYokukiChoka2JigyoNendoFrom.Day = 0
        Me.txtYokukiChoka2JigyoNendoFrom.DefaultValue = New Date(0L)
        Me.txtYokukiChoka2JigyoNendoFrom.Era = "令和"
        Me.txtYokukiChoka2JigyoNendoFrom.EraNumber = 5
        Me.txtYokukiChoka2JigyoNendoFrom.EraRangeDate = New Date(0L)
        Me.txtYokukiChoka2JigyoNendoFrom.EraSetting = True
        Me.txtYokukiChoka2JigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka2JigyoNendoFrom.Location = New System.Drawing.Point(8, 905)
        Me.txtYokukiChoka2JigyoNendoFrom.Month = 0
        Me.txtYokukiChoka2JigyoNendoFrom.Name = "txtYokukiChoka2JigyoNendoFrom"
        Me.txtYokukiChoka2JigyoNendoFrom.Size = New System.Drawing.Size(176, 23)
        Me.txtYokukiChoka2JigyoNendoFrom.TabIndex = 19
        Me.txtYokukiChoka2JigyoNendoFrom.Value = New Date(0L)
        Me.txtYokukiChoka2JigyoNendoFrom.Year = 0
        '
        'txtYokukiChoka1JigyoNendoTo
        '
        Me.txtYokukiChoka1JigyoNendoTo.ButtonWidth = 21
        Me.txtYokukiChoka1JigyoNendoTo.CmbEraWidth = 21
        Me.txtYokukiChoka1JigyoNendoTo.Day = 0
        Me.txtYokukiChoka1JigyoNendoTo.DefaultValue = New Date(0L)
        Me.txtYokukiChoka1JigyoNendoTo.Era = "令和"
        Me.txtYokukiChoka1JigyoNendoTo.EraNumber = 5
        Me.txtYokukiChoka1JigyoNendoTo.EraRangeDate = New Date(0L)
        Me.txtYokukiChoka1JigyoNendoTo.EraSetting = True
        Me.txtYokukiChoka1JigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka1JigyoNendoTo.Location = New System.Drawing.Point(8, 875)
        Me.txtYokukiChoka1JigyoNendoTo.Month = 0
        Me.txtYokukiChoka1JigyoNendoTo.Name = "txtYokukiChoka1JigyoNendoTo"
        Me.txtYokukiChoka1JigyoNendoTo.Size = New System.Drawing.Size(176, 23)
        Me.txtYokukiChoka1JigyoNendoTo.TabIndex = 15
        Me.txtYokukiChoka1JigyoNendoTo.Value = New Date(0L)
        Me.txtYokukiChoka1JigyoNendoTo.Year = 0
        '
        'txtYokukiChoka1JigyoNendoFrom
        '
        Me.txtYokukiChoka1JigyoNendoFrom.ButtonWidth = 21
        Me.txtYokukiChoka1JigyoNendoFrom.CmbEraWidth = 21
        Me.txtYokukiChoka1JigyoNendoFrom.Day = 0
        Me.txtYokukiChoka1JigyoNendoFrom.DefaultValue = New Date(0L)
        Me.txtYokukiChoka1JigyoNendoFrom.Era = "令和"
        Me.txtYokukiChoka1JigyoNendoFrom.EraNumber = 5
        Me.txtYokukiChoka1JigyoNendoFrom.EraRangeDate = New Date(0L)
        Me.txtYokukiChoka1JigyoNendoFrom.EraSetting = True
        Me.txtYokukiChoka1JigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka1JigyoNendoFrom.Location = New System.Drawing.Point(8, 845)
        Me.txtYokukiChoka1JigyoNendoFrom.Month = 0
        Me.txtYokukiChoka1JigyoNendoFrom.Name = "txtYokukiChoka1JigyoNendoFrom"
        Me.txtYokukiChoka1JigyoNendoFrom.Size = New System.Drawing.Size(176, 23)
        Me.txtYokukiChoka1JigyoNendoFrom.TabIndex = 14
        Me.txtYokukiChoka1JigyoNendoFrom.Value = New Date(0L)
        Me.txtYokukiChoka1JigyoNendoFrom.Year = 0
        '
        'txtShutokuToukiShotokuHojinZei
        '
        Me.txtShutokuToukiShotokuHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShutokuToukiShotokuHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuToukiShotokuHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShutokuToukiShotokuHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuToukiShotokuHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuToukiShotokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuToukiShotokuHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuToukiShotokuHojinZei.Location = New System.Drawing.Point(296, 474)
        Me.txtShutokuToukiShotokuHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuToukiShotokuHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuToukiShotokuHojinZei.Name = "txtShutokuToukiShotokuHojinZei"
        Me.txtShutokuToukiShotokuHojinZei.ReadOnly = True
        Me.txtShutokuToukiShotokuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.Apply, GrapeCity.Win.Input.KeyActions.ReversedApply})
        Me.txtShutokuToukiShotokuHojinZei.Size = New System.Drawing.Size(112, 20)
        Me.txtShutokuToukiShotokuHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuToukiShotokuHojinZei.TabIndex = 3
        Me.txtShutokuToukiShotokuHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShutokuToukiShotokuHojinZei.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_SOLID
        Me.JalnorexLine9.Location = New System.Drawing.Point(153, 554)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(30, 1)
        Me.JalnorexLine9.TabIndex = 97
        Me.JalnorexLine9.TabStop = False
        '
        'lblShutokuToukiZeiKijunGaku3
        '
        Me.lblShutokuToukiZeiKijunGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiZeiKijunGaku3.Location = New System.Drawing.Point(160, 539)
        Me.lblShutokuToukiZeiKijunGaku3.Name = "lblShutokuToukiZeiKijunGaku3"
        Me.lblShutokuToukiZeiKijunGaku3.Size = New System.Drawing.Size(20, 15)
        Me.lblShutokuToukiZeiKijunGaku3.TabIndex = 96
        Me.lblShutokuToukiZeiKijunGaku3.Text = "20"
        '
        'lblShutokuToukiZeiKijunGaku4
        '
        Me.lblShutokuToukiZeiKijunGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiZeiKijunGaku4.Location = New System.Drawing.Point(156, 558)
        Me.lblShutokuToukiZeiKijunGaku4.Name = "lblShutokuToukiZeiKijunGaku4"
        Me.lblShutokuToukiZeiKijunGaku4.Size = New System.Drawing.Size(25, 15)
        Me.lblShutokuToukiZeiKijunGaku4.TabIndex = 98
        Me.lblShutokuToukiZeiKijunGaku4.Text = "100"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_SOLID
        Me.JalnorexLine25.Location = New System.Drawing.Point(24, 454)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(393, 1)
        Me.JalnorexLine25.TabIndex = 89
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_SOLID
        Me.JalnorexLine2.Location = New System.Drawing.Point(153, 434)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(30, 1)
        Me.JalnorexLine2.TabIndex = 86
        Me.JalnorexLine2.TabStop = False
        '
        'lblShutokuKojoLimit3
        '
        Me.lblShutokuKojoLimit3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKojoLimit3.Location = New System.Drawing.Point(164, 419)
        Me.lblShutokuKojoLimit3.Name = "lblShutokuKojoLimit3"
        Me.lblShutokuKojoLimit3.Size = New System.Drawing.Size(12, 15)
        Me.lblShutokuKojoLimit3.TabIndex = 85
        Me.lblShutokuKojoLimit3.Text = "7"
        '
        'lblShutokuKojoLimit4
        '
        Me.lblShutokuKojoLimit4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKojoLimit4.Location = New System.Drawing.Point(156, 438)
        Me.lblShutokuKojoLimit4.Name = "lblShutokuKojoLimit4"
        Me.lblShutokuKojoLimit4.Size = New System.Drawing.Size(28, 15)
        Me.lblShutokuKojoLimit4.TabIndex = 87
        Me.lblShutokuKojoLimit4.Text = "100"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRACKETS_L
        Me.JalnorexLine48.Location = New System.Drawing.Point(192, 1081)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(220, 59)
        Me.JalnorexLine48.TabIndex = 187
        Me.JalnorexLine48.TabStop = False
        '
        'lblYen5
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance22
        Me.lblYen5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(804, 908)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(14, 14)
        Me.lblYen5.TabIndex = 178
        Me.lblYen5.Text = "円"
        '
        'lblYen4
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance24
        Me.lblYen4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(596, 848)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(14, 14)
        Me.lblYen4.TabIndex = 175
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance25
        Me.lblYen3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(392, 848)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(14, 14)
        Me.lblYen3.TabIndex = 174
        Me.lblYen3.Text = "円"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_SOLID
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 1224)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine40.TabIndex = 0
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_SOLID
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_SOLID
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 1226)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = False
        '
        'lblMachineGaiyo
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblMachineGaiyo.Appearance = Appearance37
        Me.lblMachineGaiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMachineGaiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMachineGaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMachineGaiyo.JustifyFull = True
        Me.lblMachineGaiyo.Location = New System.Drawing.Point(256, 1144)
        Me.lblMachineGaiyo.Name = "lblMachineGaiyo"
        Me.lblMachineGaiyo.Size = New System.Drawing.Size(316, 24)
        Me.lblMachineGaiyo.TabIndex = 250
        Me.lblMachineGaiyo.Text = "機械装置等の概要"
        '
        'txtMachineGaiyo
        '
        Me.txtMachineGaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMachineGaiyo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMachineGaiyo.HighlightText = True
        Me.txtMachineGaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMachineGaiyo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Enabled
        Me.txtMachineGaiyo.IsScaleChanging = False
        Me.txtMachineGaiyo.Location = New System.Drawing.Point(198, 1176)
        Me.txtMachineGaiyo.MaxLength = 60
        Me.txtMachineGaiyo.MaxRow = 2
        Me.txtMachineGaiyo.Name = "txtMachineGaiyo"
        Me.txtMachineGaiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtMachineGaiyo.Size = New System.Drawing.Size(436, 40)
        Me.txtMachineGaiyo.TabIndex = 33
        Me.txtMachineGaiyo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtYokukiChokaTotalYokukiKurikoshi
        '
        Me.txtYokukiChokaTotalYokukiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaTotalYokukiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaTotalYokukiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtYokukiChokaTotalYokukiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaTotalYokukiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaTotalYokukiKurikoshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaTotalYokukiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaTotalYokukiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaTotalYokukiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaTotalYokukiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaTotalYokukiKurikoshi.Location = New System.Drawing.Point(668, 1112)
        Me.txtYokukiChokaTotalYokukiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaTotalYokukiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaTotalYokukiKurikoshi.Name = "txtYokukiChokaTotalYokukiKurikoshi"
        Me.txtYokukiChokaTotalYokukiKurikoshi.ReadOnly = True
        Me.txtYokukiChokaTotalYokukiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.Apply, GrapeCity.Win.Input.KeyActions.ReversedApply})
        Me.txtYokukiChokaTotalYokukiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaTotalYokukiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaTotalYokukiKurikoshi.TabIndex = 32
        Me.txtYokukiChokaTotalYokukiKurikoshi.TabStop = False
        Me.txtYokukiChokaTotalYokukiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiChokaTotalYokukiKurikoshi.Value = Nothing
        '
        'txtYokukiChokaToukiShutokuYokukiKurikoshi
        '
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Location = New System.Drawing.Point(668, 1052)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Name = "txtYokukiChokaToukiShutokuYokukiKurikoshi"
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.ReadOnly = True
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.Apply, GrapeCity.Win.Input.KeyActions.ReversedApply})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.TabIndex = 31
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.TabStop = False
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshi.Value = Nothing
        '
        'txtYokukiChokaToukiShutokuToukiKojo
        '
        Me.txtYokukiChokaToukiShutokuToukiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuToukiKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaToukiShutokuToukiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtYokukiChokaToukiShutokuToukiKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaToukiShutokuToukiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuToukiKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaToukiShutokuToukiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuToukiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuToukiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaToukiShutokuToukiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuToukiKojo.Location = New System.Drawing.Point(460, 1052)
        Me.txtYokukiChokaToukiShutokuToukiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaToukiShutokuToukiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaToukiShutokuToukiKojo.Name = "txtYokukiChokaToukiShutokuToukiKojo"
        Me.txtYokukiChokaToukiShutokuToukiKojo.ReadOnly = True
        Me.txtYokukiChokaToukiShutokuToukiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.Apply, GrapeCity.Win.Input.KeyActions.ReversedApply})
        Me.txtYokukiChokaToukiShutokuToukiKojo.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaToukiShutokuToukiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuToukiKojo.TabIndex = 29
        Me.txtYokukiChokaToukiShutokuToukiKojo.TabStop = False
        Me.txtYokukiChokaToukiShutokuToukiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiChokaToukiShutokuToukiKojo.Value = Nothing
        '
        'lblKuriShutoku14
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblKuriShutoku14.Appearance = Appearance53
        Me.lblKuriShutoku14.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriShutoku14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriShutoku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriShutoku14.Location = New System.Drawing.Point(420, 1028)
        Me.lblKuriShutoku14.Name = "lblKuriShutoku14"
        Me.lblKuriShutoku14.Size = New System.Drawing.Size(32, 14)
        Me.lblKuriShutoku14.TabIndex = 184
        Me.lblKuriShutoku14.Text = "(14)"
        '
        'lblKuriShutoku11
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKuriShutoku11.Appearance = Appearance54
        Me.lblKuriShutoku11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriShutoku11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriShutoku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriShutoku11.Location = New System.Drawing.Point(200, 1028)
        Me.lblKuriShutoku11.Name = "lblKuriShutoku11"
        Me.lblKuriShutoku11.Size = New System.Drawing.Size(32, 14)
        Me.lblKuriShutoku11.TabIndex = 183
        Me.lblKuriShutoku11.Text = "(11)"
        '
        'txtYokukiChokaToukiShutokuZenkiKurikoshi
        '
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Location = New System.Drawing.Point(244, 1052)
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Name = "txtYokukiChokaToukiShutokuZenkiKurikoshi"
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.ReadOnly = True
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.Apply, GrapeCity.Win.Input.KeyActions.ReversedApply})
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.TopRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.TabIndex = 30
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.TabStop = False
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Value = Nothing
        '
    End Sub

End Class
