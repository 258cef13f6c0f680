Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームイニシャライズ処理
    ''' </summary>
    '''-------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim appearance160 As New Infragistics.Win.Appearance
        Dim appearance161 As New Infragistics.Win.Appearance
        Dim appearance162 As New Infragistics.Win.Appearance
        Dim appearance163 As New Infragistics.Win.Appearance
        Dim appearance164 As New Infragistics.Win.Appearance
        Dim appearance165 As New Infragistics.Win.Appearance
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine59.TabIndex = 919
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(221, 1201)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine58.TabIndex = 918
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(201, 1201)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine57.TabIndex = 917
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine56.Location = New System.Drawing.Point(24, 1396)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine56.TabIndex = 916
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 1357)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine55.TabIndex = 915
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine53.Location = New System.Drawing.Point(24, 1318)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine53.TabIndex = 914
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine47.Location = New System.Drawing.Point(2, 1240)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine47.TabIndex = 911
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine46.Location = New System.Drawing.Point(2, 1201)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine46.TabIndex = 910
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine45.Location = New System.Drawing.Point(2, 1172)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine45.TabIndex = 909
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine44.Location = New System.Drawing.Point(41, 1148)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine44.TabIndex = 908
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine42.Location = New System.Drawing.Point(41, 1124)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine42.TabIndex = 907
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine41.Location = New System.Drawing.Point(41, 1100)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine41.TabIndex = 906
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine40.Location = New System.Drawing.Point(41, 1076)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine40.TabIndex = 905
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine39.Location = New System.Drawing.Point(41, 1052)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine39.TabIndex = 904
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 1028)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine38.TabIndex = 903
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine37.Location = New System.Drawing.Point(41, 1004)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine37.TabIndex = 902
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine36.Location = New System.Drawing.Point(41, 980)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine36.TabIndex = 901
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(41, 933)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 240)
        Me.JalnorexLine35.TabIndex = 900
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine33.Location = New System.Drawing.Point(41, 956)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(783, 1)
        Me.JalnorexLine33.TabIndex = 899
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine32.Location = New System.Drawing.Point(24, 890)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine32.TabIndex = 898
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine31.Location = New System.Drawing.Point(24, 866)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine31.TabIndex = 897
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(24, 805)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine30.TabIndex = 896
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine29.Location = New System.Drawing.Point(41, 652)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(782, 1)
        Me.JalnorexLine29.TabIndex = 895
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(24, 702)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine28.TabIndex = 894
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(41, 629)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 74)
        Me.JalnorexLine27.TabIndex = 893
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine26.Location = New System.Drawing.Point(24, 628)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine26.TabIndex = 892
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(24, 464)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine23.TabIndex = 890
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(41, 367)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine22.TabIndex = 889
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(41, 414)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(781, 1)
        Me.JalnorexLine21.TabIndex = 888
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(24, 366)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine19.TabIndex = 886
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(24, 305)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine18.TabIndex = 885
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine14.Location = New System.Drawing.Point(41, 164)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(782, 1)
        Me.JalnorexLine14.TabIndex = 881
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(136, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 1171)
        Me.JalnorexLine12.TabIndex = 879
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Horizon
        Me.JalnorexLine11.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine11.TabIndex = 878
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(711, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 1171)
        Me.JalnorexLine7.TabIndex = 877
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(600, 1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 1171)
        Me.JalnorexLine6.TabIndex = 876
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.line_Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(489, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 1171)
        Me.JalnorexLine4.TabIndex = 875
        Me.JalnorexLine4.TabStop = False
        '
        'txtKimatsuNozeiJyutokin
        '
        Me.txtKimatsuNozeiJyutokin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuNozeiJyutokin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuNozeiJyutokin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtKimatsuNozeiJyutokin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuNozeiJyutokin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuNozeiJyutokin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuNozeiJyutokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuNozeiJyutokin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuNozeiJyutokin.Location = New System.Drawing.Point(670, 1412)
        Me.txtKimatsuNozeiJyutokin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuNozeiJyutokin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuNozeiJyutokin.Name = "txtKimatsuNozeiJyutokin"
        Me.txtKimatsuNozeiJyutokin.ReadOnly = True
        Me.txtKimatsuNozeiJyutokin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuNozeiJyutokin.Size = New System.Drawing.Size(137, 21)
        Me.txtKimatsuNozeiJyutokin.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Indentation.None, GrapeCity.Win.Input.SpinStyle.Button, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuNozeiJyutokin.TabIndex = 165
        Me.txtKimatsuNozeiJyutokin.TabStop = False
        Me.txtKimatsuNozeiJyutokin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsuNozeiJyutokin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuNozeiJyutokin.Value = Nothing
        '
        'lblSonekiFusannyuNo
        '
        appearance160.TextHAlignAsString = "Center"
        appearance160.TextVAlignAsString = "Middle"
        Me.lblSonekiFusannyuNo.Appearance = appearance160
        Me.lblSonekiFusannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonekiFusannyuNo.Location = New System.Drawing.Point(614, 1242)
        Me.lblSonekiFusannyuNo.Name = "lblSonekiFusannyuNo"
        Me.lblSonekiFusannyuNo.Size = New System.Drawing.Size(19, 36)
        Me.lblSonekiFusannyuNo.TabIndex = 835
        Me.lblSonekiFusannyuNo.Text = "37"
        '
        'lblSonekiSannyuNo
        '
        appearance161.TextHAlignAsString = "Center"
        appearance161.TextVAlignAsString = "Middle"
        Me.lblSonekiSannyuNo.Appearance = appearance161
        Me.lblSonekiSannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonekiSannyuNo.Location = New System.Drawing.Point(614, 1202)
        Me.lblSonekiSannyuNo.Name = "lblSonekiSannyuNo"
        Me.lblSonekiSannyuNo.Size = New System.Drawing.Size(19, 36)
        Me.lblSonekiSannyuNo.TabIndex = 825
        Me.lblSonekiSannyuNo.Text = "36"
        '
        'lblJigyozei2No
        '
        appearance162.TextHAlignAsString = "Center"
        appearance162.TextVAlignAsString = "Middle"
        Me.lblJigyozei2No.Appearance = appearance162
        Me.lblJigyozei2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozei2No.Location = New System.Drawing.Point(202, 1398)
        Me.lblJigyozei2No.Name = "lblJigyozei2No"
        Me.lblJigyozei2No.Size = New System.Drawing.Size(19, 36)
        Me.lblJigyozei2No.TabIndex = 821
        Me.lblJigyozei2No.Text = "35"
        '
        'txtKei2
        '
        Me.txtKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKei2.Location = New System.Drawing.Point(670, 1373)
        Me.txtKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei2.Name = "txtKei2"
        Me.txtKei2.ReadOnly = True
        Me.txtKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei2.Size = New System.Drawing.Size(137, 21)
        Me.txtKei2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Indentation.None, GrapeCity.Win.Input.SpinStyle.Button, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKei2.TabIndex = 162
        Me.txtKei2.TabStop = False
        Me.txtKei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei2.Value = Nothing
        '
        'lblKimatsuNozeiJyutokinNo
        '
        appearance163.TextHAlignAsString = "Center"
        appearance163.TextVAlignAsString = "Middle"
        Me.lblKimatsuNozeiJyutokinNo.Appearance = appearance163
        Me.lblKimatsuNozeiJyutokinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuNozeiJyutokinNo.Location = New System.Drawing.Point(614, 1397)
        Me.lblKimatsuNozeiJyutokinNo.Name = "lblKimatsuNozeiJyutokinNo"
        Me.lblKimatsuNozeiJyutokinNo.Size = New System.Drawing.Size(19, 36)
        Me.lblKimatsuNozeiJyutokinNo.TabIndex = 810
        Me.lblKimatsuNozeiJyutokinNo.Text = "41"
        '
        'txtKei1
        '
        Me.txtKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKei1.Location = New System.Drawing.Point(258, 1334)
        Me.txtKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei1.Name = "txtKei1"
        Me.txtKei1.ReadOnly = True
        Me.txtKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei1.Size = New System.Drawing.Size(137, 21)
        Me.txtKei1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Indentation.None, GrapeCity.Win.Input.SpinStyle.Button, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKei1.TabIndex = 154
        Me.txtKei1.TabStop = False
        Me.txtKei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei1.Value = Nothing
        '
        'lblHojinzeigakutouNo
        '
        appearance164.TextHAlignAsString = "Center"
        appearance164.TextVAlignAsString = "Middle"
        Me.lblHojinzeigakutouNo.Appearance = appearance164
        Me.lblHojinzeigakutouNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakutouNo.Location = New System.Drawing.Point(202, 1359)
        Me.lblHojinzeigakutouNo.Name = "lblHojinzeigakutouNo"
        Me.lblHojinzeigakutouNo.Size = New System.Drawing.Size(19, 36)
        Me.lblHojinzeigakutouNo.TabIndex = 805
        Me.lblHojinzeigakutouNo.Text = "34"
        '
        'txtKaribaraiZeikinKeshiin
        '
        Me.txtKaribaraiZeikinKeshiin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaribaraiZeikinKeshiin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtKaribaraiZeikinKeshiin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaribaraiZeikinKeshiin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKaribaraiZeikinKeshiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribaraiZeikinKeshiin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaribaraiZeikinKeshiin.Location = New System.Drawing.Point(670, 1334)
        Me.txtKaribaraiZeikinKeshiin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaribaraiZeikinKeshiin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaribaraiZeikinKeshiin.Name = "txtKaribaraiZeikinKeshiin"
        Me.txtKaribaraiZeikinKeshiin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaribaraiZeikinKeshiin.Size = New System.Drawing.Size(137, 21)
        Me.txtKaribaraiZeikinKeshiin.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Indentation.None, GrapeCity.Win.Input.SpinStyle.Button, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKaribaraiZeikinKeshiin.TabIndex = 168
        Me.txtKaribaraiZeikinKeshiin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaribaraiZeikinKeshiin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaribaraiZeikinKeshiin.Value = Nothing
        '
        'txtSpace6Kin
        '
        Me.txtSpace6Kin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace6Kin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtSpace6Kin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace6Kin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace6Kin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace6Kin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace6Kin.Location = New System.Drawing.Point(670, 1295)
        Me.txtSpace6Kin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace6Kin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace6Kin.Name = "txtSpace6Kin"
        Me.txtSpace6Kin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpace6Kin.Size = New System.Drawing.Size(137, 21)
        Me.txtSpace6Kin.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Indentation.None, GrapeCity.Win.Input.SpinStyle.Button, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace6Kin.TabIndex = 167
        Me.txtSpace6Kin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace6Kin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace6Kin.Value = Nothing
        '
        'lblEn8
        '
        appearance165.TextHAlignAsString = "Center"
        appearance165.TextVAlignAsString = "Middle"
        Me.lblEn8.Appearance = appearance165
        Me.lblEn8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn8.Location = New System.Drawing.Point(805, 1204)
        Me.lblEn8.Name = "lblEn8"
        Me.lblEn8.Size = New System.Drawing.Size(18, 15)
        Me.lblEn8.TabIndex = 799
        Me.lblEn8.Text = "円"
        '
        'txtSpace5Kin
        '
        Me.txtSpace5Kin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace5Kin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtSpace5Kin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace5Kin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace5Kin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace5Kin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace5Kin.Location = New System.Drawing.Point(258, 1295)
        Me.txtSpace5Kin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace5Kin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace5Kin.Name = "txtSpace5Kin"
        Me.txtSpace5Kin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpace5Kin.Size = New System.Drawing.Size(137, 21)
        Me.txtSpace5Kin.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Indentation.None, GrapeCity.Win.Input.SpinStyle.Button, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace5Kin.TabIndex = 161
        Me.txtSpace5Kin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace5Kin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace5Kin.Value = Nothing
        '
        'txtSannyuNozeiJyutokin
        '
        Me.txtSannyuNozeiJyutokin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSannyuNozeiJyutokin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearsValue
        Me.txtSannyuNozeiJyutokin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSannyuNozeiJyutokin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSannyuNozeiJyutokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSannyuNozeiJyutokin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSannyuNozeiJyutokin.Location = New System.Drawing.Point(258, 1256)
    End Sub

End Class
