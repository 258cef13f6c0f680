Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025.B1402.Const

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'lblKoekiShishutsumaeShotokuPercentGakuNo28
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.Text = "31"

        'lblKoekiShishutsumaeShotokuPercentGaku2
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.Appearance = Appearance51
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.JustifyPaddingLeft = 1
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.JustifyPaddingRight = 1
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.Location = New System.Drawing.Point(534, 382)
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.Name = "lblKoekiShishutsumaeShotokuPercentGaku2"
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.Size = New System.Drawing.Size(26, 14)
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.TabIndex = 1004
        Me.lblKoekiShishutsumaeShotokuPercentGaku2.Text = "100"

        'JalnorexLine59
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine59.Location = New System.Drawing.Point(514, 378)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(61, 1)
        Me.JalnorexLine59.TabIndex = 1002
        Me.JalnorexLine59.TabStop = False

        'lblKoekiShishutsumaeShotokuGaku3
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuGaku3.Appearance = Appearance32
        Me.lblKoekiShishutsumaeShotokuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuGaku3.JustifyPaddingLeft = 5
        Me.lblKoekiShishutsumaeShotokuGaku3.JustifyPaddingRight = 5
        Me.lblKoekiShishutsumaeShotokuGaku3.Location = New System.Drawing.Point(430, 336)
        Me.lblKoekiShishutsumaeShotokuGaku3.Name = "lblKoekiShishutsumaeShotokuGaku3"
        Me.lblKoekiShishutsumaeShotokuGaku3.Size = New System.Drawing.Size(230, 19)
        Me.lblKoekiShishutsumaeShotokuGaku3.TabIndex = 1000
        Me.lblKoekiShishutsumaeShotokuGaku3.Text = "(マイナスの場合は0)"

        'lblKoekiShishutsumaeShotokuGaku2
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuGaku2.Appearance = Appearance31
        Me.lblKoekiShishutsumaeShotokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiShishutsumaeShotokuGaku2.JustifyPaddingRight = 5
        Me.lblKoekiShishutsumaeShotokuGaku2.Location = New System.Drawing.Point(430, 318)
        Me.lblKoekiShishutsumaeShotokuGaku2.Name = "lblKoekiShishutsumaeShotokuGaku2"
        Me.lblKoekiShishutsumaeShotokuGaku2.Size = New System.Drawing.Size(230, 19)
        Me.lblKoekiShishutsumaeShotokuGaku2.TabIndex = 999
        Me.lblKoekiShishutsumaeShotokuGaku2.Text = "(28)+(29)"

        'lblKoekiShishutsumaeShotokuGaku1
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Bottom"
        Me.lblKoekiShishutsumaeShotokuGaku1.Appearance = Appearance30
        Me.lblKoekiShishutsumaeShotokuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuGaku1.JustifyFull = True
        Me.lblKoekiShishutsumaeShotokuGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiShishutsumaeShotokuGaku1.JustifyPaddingRight = 5
        Me.lblKoekiShishutsumaeShotokuGaku1.Location = New System.Drawing.Point(430, 298)
        Me.lblKoekiShishutsumaeShotokuGaku1.Name = "lblKoekiShishutsumaeShotokuGaku1"
        Me.lblKoekiShishutsumaeShotokuGaku1.Size = New System.Drawing.Size(230, 19)
        Me.lblKoekiShishutsumaeShotokuGaku1.TabIndex = 998
        Me.lblKoekiShishutsumaeShotokuGaku1.Text = "寄附金支出前所得金額"

        'txtKoekiShishutsumaeShotokuGaku
        Me.txtKoekiShishutsumaeShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiShishutsumaeShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiShishutsumaeShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndSetDBNull
        Me.txtKoekiShishutsumaeShotokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiShishutsumaeShotokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiShishutsumaeShotokuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiShishutsumaeShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiShishutsumaeShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiShishutsumaeShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiShishutsumaeShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiShishutsumaeShotokuGaku.Location = New System.Drawing.Point(681, 318)
        Me.txtKoekiShishutsumaeShotokuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiShishutsumaeShotokuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiShishutsumaeShotokuGaku.Name = "txtKoekiShishutsumaeShotokuGaku"
        Me.txtKoekiShishutsumaeShotokuGaku.ReadOnly = True
        Me.txtKoekiShishutsumaeShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoekiShishutsumaeShotokuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiShishutsumaeShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiShishutsumaeShotokuGaku.TabIndex = 31
        Me.txtKoekiShishutsumaeShotokuGaku.TabStop = False
        Me.txtKoekiShishutsumaeShotokuGaku.Value = Nothing

        'lblKoekiShishutsumaeShotokuGakuNo27
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuGakuNo27.Appearance = Appearance68
        Me.lblKoekiShishutsumaeShotokuGakuNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuGakuNo27.Location = New System.Drawing.Point(661, 298)
        Me.lblKoekiShishutsumaeShotokuGakuNo27.Name = "lblKoekiShishutsumaeShotokuGakuNo27"
        Me.lblKoekiShishutsumaeShotokuGakuNo27.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiShishutsumaeShotokuGakuNo27.TabIndex = 996
        Me.lblKoekiShishutsumaeShotokuGakuNo27.Text = "30"

        'lblKoekiShotokuKariTotal2
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKoekiShotokuKariTotal2.Appearance = Appearance74
        Me.lblKoekiShotokuKariTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShotokuKariTotal2.JustifyPaddingLeft = 5
        Me.lblKoekiShotokuKariTotal2.JustifyPaddingRight = 5
        Me.lblKoekiShotokuKariTotal2.Location = New System.Drawing.Point(430, 268)
        Me.lblKoekiShotokuKariTotal2.Name = "lblKoekiShotokuKariTotal2"
        Me.lblKoekiShotokuKariTotal2.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiShotokuKariTotal2.TabIndex = 995
        Me.lblKoekiShotokuKariTotal2.Text = "(別表四「26の①」)"

        'lblKoekiShotokuKariTotal1
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Bottom"
        Me.lblKoekiShotokuKariTotal1.Appearance = Appearance59
        Me.lblKoekiShotokuKariTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShotokuKariTotal1.JustifyFull = True
        Me.lblKoekiShotokuKariTotal1.JustifyPaddingLeft = 5
        Me.lblKoekiShotokuKariTotal1.JustifyPaddingRight = 5
        Me.lblKoekiShotokuKariTotal1.Location = New System.Drawing.Point(430, 239)
        Me.lblKoekiShotokuKariTotal1.Name = "lblKoekiShotokuKariTotal1"
        Me.lblKoekiShotokuKariTotal1.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiShotokuKariTotal1.TabIndex = 994
        Me.lblKoekiShotokuKariTotal1.Text = "所得金額仮計"

        'JalnorexLine58
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DOTTED
        Me.JalnorexLine58.Location = New System.Drawing.Point(429, 968)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 176)
        Me.JalnorexLine58.TabIndex = 992
        Me.JalnorexLine58.TabStop = False

        'lblKoekiShotokuKariTotalNo26
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKoekiShotokuKariTotalNo26.Appearance = Appearance76
        Me.lblKoekiShotokuKariTotalNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShotokuKariTotalNo26.Location = New System.Drawing.Point(661, 239)
        Me.lblKoekiShotokuKariTotalNo26.Name = "lblKoekiShotokuKariTotalNo26"
        Me.lblKoekiShotokuKariTotalNo26.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiShotokuKariTotalNo26.TabIndex = 990
        Me.lblKoekiShotokuKariTotalNo26.Text = "29"

        'JalnorexLine57
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine57.Location = New System.Drawing.Point(429, 1085)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine57.TabIndex = 989
        Me.JalnorexLine57.TabStop = False

        'JalnorexLine56
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine56.Location = New System.Drawing.Point(429, 1026)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine56.TabIndex = 988
        Me.JalnorexLine56.TabStop = False

        'JalnorexLine55
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine55.Location = New System.Drawing.Point(411, 967)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine55.TabIndex = 987
        Me.JalnorexLine55.TabStop = False

        'JalnorexLine54
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine54.Location = New System.Drawing.Point(411, 888)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine54.TabIndex = 986
        Me.JalnorexLine54.TabStop = False

        'JalnorexLine53
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine53.Location = New System.Drawing.Point(411, 829)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine53.TabIndex = 985
        Me.JalnorexLine53.TabStop = False

        'JalnorexLine52
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine52.Location = New System.Drawing.Point(411, 752)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine52.TabIndex = 984
        Me.JalnorexLine52.TabStop = False

        'JalnorexLine51
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine51.Location = New System.Drawing.Point(429, 664)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine51.TabIndex = 983
        Me.JalnorexLine51.TabStop = False

        'JalnorexLine50
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine50.Location = New System.Drawing.Point(429, 576)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine50.TabIndex = 982
        Me.JalnorexLine50.TabStop = False

        'JalnorexLine49
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine49.Location = New System.Drawing.Point(429, 484)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine49.TabIndex = 981
        Me.JalnorexLine49.TabStop = False

        'JalnorexLine48
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine48.Location = New System.Drawing.Point(429, 356)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine48.TabIndex = 980
        Me.JalnorexLine48.TabStop = False

        'JalnorexLine47
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine47.Location = New System.Drawing.Point(429, 297)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine47.TabIndex = 979
        Me.JalnorexLine47.TabStop = False

        'txtOtherSonkinFusannyuSashihikiTotal
        Me.txtOtherSonkinFusannyuSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinFusannyuSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinFusannyuSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndSetDBNull
        Me.txtOtherSonkinFusannyuSashihikiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherSonkinFusannyuSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinFusannyuSashihikiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherSonkinFusannyuSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinFusannyuSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinFusannyuSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSonkinFusannyuSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinFusannyuSashihikiTotal.Location = New System.Drawing.Point(272, 1114)
        Me.txtOtherSonkinFusannyuSashihikiTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherSonkinFusannyuSashihikiTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherSonkinFusannyuSashihikiTotal.Name = "txtOtherSonkinFusannyuSashihikiTotal"
        Me.txtOtherSonkinFusannyuSashihikiTotal.ReadOnly = True
        Me.txtOtherSonkinFusannyuSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSonkinFusannyuSashihikiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherSonkinFusannyuSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinFusannyuSashihikiTotal.TabIndex = 27
        Me.txtOtherSonkinFusannyuSashihikiTotal.TabStop = False
        Me.txtOtherSonkinFusannyuSashihikiTotal.Value = Nothing

        'JalnorexLine46
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine46.Location = New System.Drawing.Point(2, 1144)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(817, 1)
        Me.JalnorexLine46.TabIndex = 974
        Me.JalnorexLine46.TabStop = False

        'lblOtherSonkinFusannyuSashihikiTotal2
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuSashihikiTotal2.Appearance = Appearance66
        Me.lblOtherSonkinFusannyuSashihikiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuSashihikiTotal2.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuSashihikiTotal2.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuSashihikiTotal2.Location = New System.Drawing.Point(21, 1124)
        Me.lblOtherSonkinFusannyuSashihikiTotal2.Name = "lblOtherSonkinFusannyuSashihikiTotal2"
        Me.lblOtherSonkinFusannyuSashihikiTotal2.Size = New System.Drawing.Size(230, 18)
        Me.lblOtherSonkinFusannyuSashihikiTotal2.TabIndex = 125
        Me.lblOtherSonkinFusannyuSashihikiTotal2.Text = "(21)+(22)+(23)"

        'lblOtherSonkinFusannyuSashihikiTotal1
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuSashihikiTotal1.Appearance = Appearance28
        Me.lblOtherSonkinFusannyuSashihikiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuSashihikiTotal1.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuSashihikiTotal1.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuSashihikiTotal1.Location = New System.Drawing.Point(21, 1106)
        Me.lblOtherSonkinFusannyuSashihikiTotal1.Name = "lblOtherSonkinFusannyuSashihikiTotal1"
        Me.lblOtherSonkinFusannyuSashihikiTotal1.Size = New System.Drawing.Size(230, 18)
        Me.lblOtherSonkinFusannyuSashihikiTotal1.TabIndex = 124
        Me.lblOtherSonkinFusannyuSashihikiTotal1.Text = "計"

        'lblOtherSonkinFusannyuSashihikiTotalNo21
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.Appearance = Appearance46
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.Location = New System.Drawing.Point(252, 1106)
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.Name = "lblOtherSonkinFusannyuSashihikiTotalNo21"
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.Size = New System.Drawing.Size(18, 37)
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.TabIndex = 126
        Me.lblOtherSonkinFusannyuSashihikiTotalNo21.Text = "24"

        'txtOtherSonkinFusannyuRenketsuHojinKifuGaku
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndSetDBNull
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Location = New System.Drawing.Point(272, 1076)
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Name = "txtOtherSonkinFusannyuRenketsuHojinKifuGaku"
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.ReadOnly = True
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.TabIndex = 3
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.TabStop = False
        Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku.Value = Nothing

        'JalnorexLine45
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine45.Location = New System.Drawing.Point(20, 1105)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine45.TabIndex = 968
        Me.JalnorexLine45.TabStop = False

        'lblOtherSonkinFusannyuRenketsuHojinKifuGaku2
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.Appearance = Appearance64
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.Location = New System.Drawing.Point(21, 1085)
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.Name = "lblOtherSonkinFusannyuRenketsuHojinKifuGaku2"
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.Size = New System.Drawing.Size(230, 18)
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.TabIndex = 122
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku2.Text = "(5)"

        'lblOtherSonkinFusannyuRenketsuHojinKifuGaku1
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.Appearance = Appearance25
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.JustifyFull = True
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.Location = New System.Drawing.Point(21, 1067)
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.Name = "lblOtherSonkinFusannyuRenketsuHojinKifuGaku1"
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.Size = New System.Drawing.Size(230, 18)
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.TabIndex = 121
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGaku1.Text = "完全支配関係がある法人に対する寄附金額"

        'lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.Appearance = Appearance44
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.Location = New System.Drawing.Point(252, 1067)
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.Name = "lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20"
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.Size = New System.Drawing.Size(18, 37)
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.TabIndex = 123
        Me.lblOtherSonkinFusannyuRenketsuHojinKifuGakuNo20.Text = "23"

        'txtOtherSonkinFusannyuKokugaiKifuGaku
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndSetDBNull
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Location = New System.Drawing.Point(272, 1031)
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Name = "txtOtherSonkinFusannyuKokugaiKifuGaku"
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.ReadOnly = True
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.TabIndex = 26
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.TabStop = False
        Me.txtOtherSonkinFusannyuKokugaiKifuGaku.Value = Nothing

        'JalnorexLine44
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine44.Location = New System.Drawing.Point(20, 1066)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine44.TabIndex = 963
        Me.JalnorexLine44.TabStop = False

        'lblOtherSonkinFusannyuKokugaiKifuGaku2
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.Appearance = Appearance72
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.Location = New System.Drawing.Point(21, 1050)
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.Name = "lblOtherSonkinFusannyuKokugaiKifuGaku2"
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.Size = New System.Drawing.Size(230, 15)
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.TabIndex = 118
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku2.Text = "(19)"

        'lblOtherSonkinFusannyuKokugaiKifuGaku1
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.Appearance = Appearance43
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.Location = New System.Drawing.Point(27, 1020)
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.Name = "lblOtherSonkinFusannyuKokugaiKifuGaku1"
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.Size = New System.Drawing.Size(224, 30)
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.TabIndex = 117
        Me.lblOtherSonkinFusannyuKokugaiKifuGaku1.Text = "国外関連者に対する寄附金額及び本店等に対する内部寄附金額"

        'lblOtherSonkinFusannyuKokugaiKifuGakuNo19
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.Appearance = Appearance45
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.Location = New System.Drawing.Point(252, 1020)
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.Name = "lblOtherSonkinFusannyuKokugaiKifuGakuNo19"
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.Size = New System.Drawing.Size(18, 45)
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.TabIndex = 119
        Me.lblOtherSonkinFusannyuKokugaiKifuGakuNo19.Text = "22"

        'JalnorexLine43
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SERIES
        Me.JalnorexLine43.Location = New System.Drawing.Point(20, 1019)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine43.TabIndex = 958
        Me.JalnorexLine43.TabStop = False

        'lblOtherSonkinFusannyuGaku2
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuGaku2.Appearance = Appearance79
        Me.lblOtherSonkinFusannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuGaku2.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuGaku2.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuGaku2.Location = New System.Drawing.Point(21, 999)
        Me.lblOtherSonkinFusannyuGaku2.Name = "lblOtherSonkinFusannyuGaku2"
        Me.lblOtherSonkinFusannyuGaku2.Size = New System.Drawing.Size(230, 18)
        Me.lblOtherSonkinFusannyuGaku2.TabIndex = 114
    End Sub

#End Region
End Class
