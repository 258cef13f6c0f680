Partial Public Class frmHtsB02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''VSデザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sheetToolTipDataCollection8 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB02))
        '
        'lblDozokuGiketsukenHanteiRate3
        '
        appearance.TextVAlignAsString = "Middle"
        Me.lblDozokuGiketsukenHanteiRate3.Appearance = appearance
        Me.lblDozokuGiketsukenHanteiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuGiketsukenHanteiRate3.Location = New System.Drawing.Point(168, 222)
        Me.lblDozokuGiketsukenHanteiRate3.Name = "lblDozokuGiketsukenHanteiRate3"
        Me.lblDozokuGiketsukenHanteiRate3.Size = New System.Drawing.Size(25, 14)
        Me.lblDozokuGiketsukenHanteiRate3.TabIndex = 1016
        Me.lblDozokuGiketsukenHanteiRate3.Text = "(4)"
        '
        'lblDozokuGiketsukenHanteiRate2
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblDozokuGiketsukenHanteiRate2.Appearance = appearance2
        Me.lblDozokuGiketsukenHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuGiketsukenHanteiRate2.Location = New System.Drawing.Point(168, 204)
        Me.lblDozokuGiketsukenHanteiRate2.Name = "lblDozokuGiketsukenHanteiRate2"
        Me.lblDozokuGiketsukenHanteiRate2.Size = New System.Drawing.Size(25, 14)
        Me.lblDozokuGiketsukenHanteiRate2.TabIndex = 1015
        Me.lblDozokuGiketsukenHanteiRate2.Text = "(5)"
        '
        'lblDozokuGiketsukenHanteiRate1
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblDozokuGiketsukenHanteiRate1.Appearance = appearance3
        Me.lblDozokuGiketsukenHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuGiketsukenHanteiRate1.Location = New System.Drawing.Point(30, 210)
        Me.lblDozokuGiketsukenHanteiRate1.Name = "lblDozokuGiketsukenHanteiRate1"
        Me.lblDozokuGiketsukenHanteiRate1.Size = New System.Drawing.Size(139, 18)
        Me.lblDozokuGiketsukenHanteiRate1.TabIndex = 1014
        Me.lblDozokuGiketsukenHanteiRate1.Text = "議決権の数による判定"
        '
        'lblJoi3JuniGiketsusu2
        '
        Me.lblJoi3JuniGiketsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi3JuniGiketsusu2.Location = New System.Drawing.Point(30, 184)
        Me.lblJoi3JuniGiketsusu2.Name = "lblJoi3JuniGiketsusu2"
        Me.lblJoi3JuniGiketsusu2.Size = New System.Drawing.Size(61, 16)
        Me.lblJoi3JuniGiketsusu2.TabIndex = 1012
        Me.lblJoi3JuniGiketsusu2.Text = "権の数"
        '
        'lblJoi3JuniGiketsusu1
        '
        Me.lblJoi3JuniGiketsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi3JuniGiketsusu1.JustifyFull = True
        Me.lblJoi3JuniGiketsusu1.Location = New System.Drawing.Point(29, 167)
        Me.lblJoi3JuniGiketsusu1.Name = "lblJoi3JuniGiketsusu1"
        Me.lblJoi3JuniGiketsusu1.Size = New System.Drawing.Size(168, 16)
        Me.lblJoi3JuniGiketsusu1.TabIndex = 1011
        Me.lblJoi3JuniGiketsusu1.Text = "(20)と(22)の上位３順位の議決"
        '
        'txtKimatuGiketsuSosu1
        '
        Me.txtKimatuGiketsuSosu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatuGiketsuSosu1.ClearAction = GrapeCity.Win.Input.ClearAction.UndoCancel
        Me.txtKimatuGiketsuSosu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatuGiketsuSosu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatuGiketsuSosu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatuGiketsuSosu1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatuGiketsuSosu1.Location = New System.Drawing.Point(238, 123)
        Me.txtKimatuGiketsuSosu1.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatuGiketsuSosu1.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatuGiketsuSosu1.Name = "txtKimatuGiketsuSosu1"
        Me.txtKimatuGiketsuSosu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatuGiketsuSosu1.Size = New System.Drawing.Size(127, 17)
        Me.txtKimatuGiketsuSosu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatuGiketsuSosu1.TabIndex = 3
        Me.txtKimatuGiketsuSosu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatuGiketsuSosu1.Value = Nothing
        '
        'lblKimatuGiketsuSosu
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKimatuGiketsuSosu.Appearance = appearance4
        Me.lblKimatuGiketsuSosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatuGiketsuSosu.JustifyFull = True
        Me.lblKimatuGiketsuSosu.Location = New System.Drawing.Point(29, 130)
        Me.lblKimatuGiketsuSosu.Name = "lblKimatuGiketsuSosu"
        Me.lblKimatuGiketsuSosu.Size = New System.Drawing.Size(160, 18)
        Me.lblKimatuGiketsuSosu.TabIndex = 1009
        Me.lblKimatuGiketsuSosu.Text = "期末現在の議決権の総数"
        '
        'lblTokuteiDozokuKaishaHantei
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuKaishaHantei.Appearance = appearance5
        Me.lblTokuteiDozokuKaishaHantei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuKaishaHantei.Location = New System.Drawing.Point(416, 10)
        Me.lblTokuteiDozokuKaishaHantei.Name = "lblTokuteiDozokuKaishaHantei"
        Me.lblTokuteiDozokuKaishaHantei.Size = New System.Drawing.Size(16, 334)
        Me.lblTokuteiDozokuKaishaHantei.TabIndex = 1007
        Me.lblTokuteiDozokuKaishaHantei.Text = "特" & vbCrLf & vbCrLf & "定" & vbCrLf & vbCrLf & "同" & vbCrLf & vbCrLf & "族" & vbCrLf & vbCrLf & "会" & vbCrLf & vbCrLf & "社" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "判" & vbCrLf & vbCrLf & "定"
        '
        'lblDozokuKaishaHantei
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblDozokuKaishaHantei.Appearance = appearance6
        Me.lblDozokuKaishaHantei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuKaishaHantei.Location = New System.Drawing.Point(6, 39)
        Me.lblDozokuKaishaHantei.Name = "lblDozokuKaishaHantei"
        Me.lblDozokuKaishaHantei.Size = New System.Drawing.Size(16, 334)
        Me.lblDozokuKaishaHantei.TabIndex = 1006
        Me.lblDozokuKaishaHantei.Text = "同 " & vbCrLf & vbCrLf & vbCrLf & "族 " & vbCrLf & vbCrLf & vbCrLf & "会 " & vbCrLf & vbCrLf & vbCrLf & "社 " & vbCrLf & vbCrLf & vbCrLf & "の " & vbCrLf & vbCrLf & vbCrLf & "判 " & vbCrLf & vbCrLf & vbCrLf & "定"
        '
        'lblNumber9
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblNumber9.Appearance = appearance7
        Me.lblNumber9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber9.Location = New System.Drawing.Point(205, 328)
        Me.lblNumber9.Name = "lblNumber9"
        Me.lblNumber9.Size = New System.Drawing.Size(8, 26)
        Me.lblNumber9.TabIndex = 999
        Me.lblNumber9.Text = "9"
        '
        'lblNumber8
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblNumber8.Appearance = appearance8
        Me.lblNumber8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber8.Location = New System.Drawing.Point(205, 288)
        Me.lblNumber8.Name = "lblNumber8"
        Me.lblNumber8.Size = New System.Drawing.Size(8, 26)
        Me.lblNumber8.TabIndex = 997
        Me.lblNumber8.Text = "8"
        '
        'lblNumber7
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblNumber7.Appearance = appearance9
        Me.lblNumber7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber7.Location = New System.Drawing.Point(205, 247)
        Me.lblNumber7.Name = "lblNumber7"
        Me.lblNumber7.Size = New System.Drawing.Size(8, 26)
        Me.lblNumber7.TabIndex = 996
        Me.lblNumber7.Text = "7"
        '
        'dgdKabushikimMeisai
        '
        Me.dgdKabushikimMeisai.AllowTabsResize = False
        Me.dgdKabushikimMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKabushikimMeisai.Controls.Add(Me.shtKabushikimMeisai)
        Me.dgdKabushikimMeisai.KeepHighlighted = False
        Me.dgdKabushikimMeisai.Location = New System.Drawing.Point(2, 423)
        Me.dgdKabushikimMeisai.Name = "dgdKabushikimMeisai"
        Me.dgdKabushikimMeisai.ShowTabs = False
        Me.dgdKabushikimMeisai.Size = New System.Drawing.Size(800, 337)
        Me.dgdKabushikimMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKabushikimMeisai.TabIndex = 10
        '
        'shtKabushikimMeisai
        '
        Me.shtKabushikimMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKabushikimMeisai.AutoScroll = True
        Me.shtKabushikimMeisai.CustomToolTipInfo = sheetToolTipDataCollection8
        Me.shtKabushikimMeisai.Data = CType(resources.GetObject("shtKabushikimMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKabushikimMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.URLPrefixOnSheet
        Me.shtKabushikimMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKabushikimMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKabushikimMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtKabushikimMeisai.Name = "shtKabushikimMeisai"
        Me.shtKabushikimMeisai.Size = New System.Drawing.Size(783, 320)
        Me.shtKabushikimMeisai.TabIndex = 8
        Me.shtKabushikimMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine30.Location = New System.Drawing.Point(412, 350)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine30.TabIndex = 994
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine29.Location = New System.Drawing.Point(436, 300)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine29.TabIndex = 993
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine28.Location = New System.Drawing.Point(436, 250)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine28.TabIndex = 992
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine27.Location = New System.Drawing.Point(436, 200)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine27.TabIndex = 991
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 400)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine26.TabIndex = 990
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine25.Location = New System.Drawing.Point(25, 360)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine25.TabIndex = 989
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine24.Location = New System.Drawing.Point(25, 320)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine24.TabIndex = 988
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine23.Location = New System.Drawing.Point(25, 280)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine23.TabIndex = 987
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine21.Location = New System.Drawing.Point(25, 240)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine21.TabIndex = 986
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine20.Location = New System.Drawing.Point(25, 200)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine20.TabIndex = 985
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine19.Location = New System.Drawing.Point(25, 160)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine19.TabIndex = 984
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine18.Location = New System.Drawing.Point(436, 150)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine18.TabIndex = 983
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine17.Location = New System.Drawing.Point(436, 100)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine17.TabIndex = 982
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine16.Location = New System.Drawing.Point(436, 50)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine16.TabIndex = 981
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine15.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine15.TabIndex = 980
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine14.Location = New System.Drawing.Point(412, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine14.TabIndex = 979
        Me.JalnorexLine14.TabStop = False
        '
        'txtHanteiResult
        '
        Me.txtHanteiResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHanteiResult.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHanteiResult.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHanteiResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHanteiResult.Location = New System.Drawing.Point(644, 363)
        Me.txtHanteiResult.MaxLength = 16
        Me.txtHanteiResult.Name = "txtHanteiResult"
        Me.txtHanteiResult.ReadOnly = True
        Me.txtHanteiResult.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHanteiResult.Size = New System.Drawing.Size(154, 24)
        Me.txtHanteiResult.TabIndex = 0
        Me.txtHanteiResult.TabStop = False
        Me.txtHanteiResult.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHanteiResult.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboKimatsuKabushikiTani
        '
        Me.cboKimatsuKabushikiTani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKimatsuKabushikiTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKimatsuKabushikiTani.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "株", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "円", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKimatsuKabushikiTani.Location = New System.Drawing.Point(371, 15)
        Me.cboKimatsuKabushikiTani.Name = "cboKimatsuKabushikiTani"
        Me.cboKimatsuKabushikiTani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKimatsuKabushikiTani.Size = New System.Drawing.Size(39, 24)
        Me.cboKimatsuKabushikiTani.TabIndex = 2
        Me.cboKimatsuKabushikiTani.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboKimatsuKabushikiTani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKimatsuKabushikiTani.Value = ""
        '
        'txtJoi1JuniKabusikisu1
        '
        Me.txtJoi1JuniKabusikisu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi1JuniKabusikisu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJoi1JuniKabusikisu1.ClearAction = GrapeCity.Win.Input.ClearAction.UndoCancel
        Me.txtJoi1JuniKabusikisu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi1JuniKabusikisu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJoi1JuniKabusikisu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi1JuniKabusikisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJoi1JuniKabusikisu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJoi1JuniKabusikisu1.Location = New System.Drawing.Point(644, 9)
        Me.txtJoi1JuniKabusikisu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJoi1JuniKabusikisu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJoi1JuniKabusikisu1.Name = "txtJoi1JuniKabusikisu1"
        Me.txtJoi1JuniKabusikisu1.ReadOnly = True
        Me.txtJoi1JuniKabusikisu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJoi1JuniKabusikisu1.Size = New System.Drawing.Size(127, 24)
        Me.txtJoi1JuniKabusikisu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi1JuniKabusikisu1.TabIndex = 0
        Me.txtJoi1JuniKabusikisu1.TabStop = False
        Me.txtJoi1JuniKabusikisu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJoi1JuniKabusikisu1.Value = Nothing
        '
        'txtTokuteiDozokuKabushikiHanteiRate
        '
        Me.txtTokuteiDozokuKabushikiHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuKabushikiHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiDozokuKabushikiHanteiRate.ClearAction = GrapeCity.Win.Input.ClearAction.UndoCancel
        Me.txtTokuteiDozokuKabushikiHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuKabushikiHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuKabushikiHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuKabushikiHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiDozokuKabushikiHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuKabushikiHanteiRate.Location = New System.Drawing.Point(715, 64)
        Me.txtTokuteiDozokuKabushikiHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtTokuteiDozokuKabushikiHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtTokuteiDozokuKabushikiHanteiRate.Name = "txtTokuteiDozokuKabushikiHanteiRate"
        Me.txtTokuteiDozokuKabushikiHanteiRate.ReadOnly = True
        Me.txtTokuteiDozokuKabushikiHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiDozokuKabushikiHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtTokuteiDozokuKabushikiHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuKabushikiHanteiRate.TabIndex = 0
        Me.txtTokuteiDozokuKabushikiHanteiRate.TabStop = False
        Me.txtTokuteiDozokuKabushikiHanteiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiDozokuKabushikiHanteiRate.Value = Nothing
        '
        'txtDozokuKabushikiHanteiRate
        '
        Me.txtDozokuKabushikiHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuKabushikiHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDozokuKabushikiHanteiRate.ClearAction = GrapeCity.Win.Input.ClearAction.UndoCancel
        Me.txtDozokuKabushikiHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuKabushikiHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuKabushikiHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuKabushikiHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDozokuKabushikiHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuKabushikiHanteiRate.Location = New System.Drawing.Point(310, 89)
        Me.txtDozokuKabushikiHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtDozokuKabushikiHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtDozokuKabushikiHanteiRate.Name = "txtDozokuKabushikiHanteiRate"
        Me.txtDozokuKabushikiHanteiRate.ReadOnly = True
        Me.txtDozokuKabushikiHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDozokuKabushikiHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtDozokuKabushikiHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuKabushikiHanteiRate.TabIndex = 0
        Me.txtDozokuKabushikiHanteiRate.TabStop = False
        Me.txtDozokuKabushikiHanteiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDozokuKabushikiHanteiRate.Value = Nothing
        '
        'txtJoi3JuniKabusikisu1
        '
        Me.txtJoi3JuniKabusikisu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi3JuniKabusikisu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJoi3JuniKabusikisu1.ClearAction = GrapeCity.Win.Input.ClearAction.UndoCancel
        Me.txtJoi3JuniKabusikisu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi3JuniKabusikisu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJoi3JuniKabusikisu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi3JuniKabusikisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJoi3JuniKabusikisu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJoi3JuniKabusikisu1.Location = New System.Drawing.Point(238, 49)
        Me.txtJoi3JuniKabusikisu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJoi3JuniKabusikisu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJoi3JuniKabusikisu1.Name = "txtJoi3JuniKabusikisu1"
        Me.txtJoi3JuniKabusikisu1.ReadOnly = True
        Me.txtJoi3JuniKabusikisu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJoi3JuniKabusikisu1.Size = New System.Drawing.Size(127, 24)
        Me.txtJoi3JuniKabusikisu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi3JuniKabusikisu1.TabIndex = 0
        Me.txtJoi3JuniKabusikisu1.TabStop = False
        Me.txtJoi3JuniKabusikisu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJoi3JuniKabusikisu1.Value = Nothing
        '
        'txtJoi1JuniKabusikisu2
        '
        Me.txtJoi1JuniKabusikisu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi1JuniKabusikisu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi1JuniKabusikisu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi1JuniKabusikisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJoi1JuniKabusikisu2.Location = New System.Drawing.Point(776, 9)
        Me.txtJoi1JuniKabusikisu2.MaxLength = 2
        Me.txtJoi1JuniKabusikisu2.Name = "txtJoi1JuniKabusikisu2"
        Me.txtJoi1JuniKabusikisu2.ReadOnly = True
        Me.txtJoi1JuniKabusikisu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJoi1JuniKabusikisu2.Size = New System.Drawing.Size(23, 24)
        Me.txtJoi1JuniKabusikisu2.TabIndex = 0
        Me.txtJoi1JuniKabusikisu2.TabStop = False
        Me.txtJoi1JuniKabusikisu2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJoi1JuniKabusikisu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJoi3JuniKabusikisu2
        '
        Me.txtJoi3JuniKabusikisu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi3JuniKabusikisu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJoi3JuniKabusikisu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi3JuniKabusikisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJoi3JuniKabusikisu2.Location = New System.Drawing.Point(371, 49)
        Me.txtJoi3JuniKabusikisu2.MaxLength = 2
        Me.txtJoi3JuniKabusikisu2.Name = "txtJoi3JuniKabusikisu2"
        Me.txtJoi3JuniKabusikisu2.ReadOnly = True
        Me.txtJoi3JuniKabusikisu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJoi3JuniKabusikisu2.Size = New System.Drawing.Size(23, 24)
        Me.txtJoi3JuniKabusikisu2.TabIndex = 0
        Me.txtJoi3JuniKabusikisu2.TabStop = False
        Me.txtJoi3JuniKabusikisu2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJoi3JuniKabusikisu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 760)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'linTokuteiDozokuHanteiRate
        '
        Me.linTokuteiDozokuHanteiRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.linTokuteiDozokuHanteiRate.Location = New System.Drawing.Point(575, 72)
        Me.linTokuteiDozokuHanteiRate.Name = "linTokuteiDozokuHanteiRate"
        Me.linTokuteiDozokuHanteiRate.Size = New System.Drawing.Size(25, 1)
        Me.linTokuteiDozokuHanteiRate.TabIndex = 450
        Me.linTokuteiDozokuHanteiRate.TabStop = False
        '
        'linDozokuKabushikiHanteiRate
        '
        Me.linDozokuKabushikiHanteiRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hor
    End Sub

End Class
