Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtDofukenKakuteiToukiHasseiNoufuZei
        '
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Value = Nothing
        '
        'txtDofukenKakuteiToukiHasseiKampuZei
        '
        Me.txtDofukenKakuteiToukiHasseiKampuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKakuteiToukiHasseiKampuZei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtDofukenKakuteiToukiHasseiKampuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKakuteiToukiHasseiKampuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Location = New System.Drawing.Point(269, 417)
        Me.txtDofukenKakuteiToukiHasseiKampuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKakuteiToukiHasseiKampuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Name = "txtDofukenKakuteiToukiHasseiKampuZei"
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.UpDown, GrapeCity.Win.Input.SpinCycling.List, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKakuteiToukiHasseiKampuZei.TabIndex = 56
        Me.txtDofukenKakuteiToukiHasseiKampuZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtDofukenKakuteiToukiHasseiKampuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenKakuteiToukiHasseiKampuZei.Value = Nothing
        '
        'txtDofukenChukanToukiHasseiZei
        '
        Me.txtDofukenChukanToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenChukanToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtDofukenChukanToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenChukanToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenChukanToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenChukanToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenChukanToukiHasseiZei.Location = New System.Drawing.Point(269, 392)
        Me.txtDofukenChukanToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenChukanToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenChukanToukiHasseiZei.Name = "txtDofukenChukanToukiHasseiZei"
        Me.txtDofukenChukanToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenChukanToukiHasseiZei.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenChukanToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.UpDown, GrapeCity.Win.Input.SpinCycling.List, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenChukanToukiHasseiZei.TabIndex = 52
        Me.txtDofukenChukanToukiHasseiZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtDofukenChukanToukiHasseiZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenChukanToukiHasseiZei.Value = Nothing
        '
        'lblKuriiregaku
        '
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblKuriiregaku.Appearance = appearance53
        Me.lblKuriiregaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriiregaku.Location = New System.Drawing.Point(3, 1241)
        Me.lblKuriiregaku.Name = "lblKuriiregaku"
        Me.lblKuriiregaku.Size = New System.Drawing.Size(21, 116)
        Me.lblKuriiregaku.TabIndex = 817
        Me.lblKuriiregaku.Text = "繰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblKishuNozeiJyutokin
        '
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblKishuNozeiJyutokin.Appearance = appearance56
        Me.lblKishuNozeiJyutokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuNozeiJyutokin.JustifyFull = True
        Me.lblKishuNozeiJyutokin.JustifyPaddingLeft = 5
        Me.lblKishuNozeiJyutokin.JustifyPaddingRight = 5
        Me.lblKishuNozeiJyutokin.Location = New System.Drawing.Point(5, 1202)
        Me.lblKishuNozeiJyutokin.Name = "lblKishuNozeiJyutokin"
        Me.lblKishuNozeiJyutokin.Size = New System.Drawing.Size(196, 38)
        Me.lblKishuNozeiJyutokin.TabIndex = 765
        Me.lblKishuNozeiJyutokin.Text = "期首納税充当金"
        '
        'lblSonekiSannyu
        '
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.lblSonekiSannyu.Appearance = appearance59
        Me.lblSonekiSannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonekiSannyu.JustifyFull = True
        Me.lblSonekiSannyu.JustifyPaddingLeft = 5
        Me.lblSonekiSannyu.JustifyPaddingRight = 5
        Me.lblSonekiSannyu.Location = New System.Drawing.Point(449, 1202)
        Me.lblSonekiSannyu.Name = "lblSonekiSannyu"
        Me.lblSonekiSannyu.Size = New System.Drawing.Size(164, 38)
        Me.lblSonekiSannyu.TabIndex = 867
        Me.lblSonekiSannyu.Text = "損  " & Global.Microsoft.VisualBasic.ChrW(12288) & "金" & Global.Microsoft.VisualBasic.ChrW(12288) & " 算" & Global.Microsoft.VisualBasic.ChrW(12288) & " 入 " & Global.Microsoft.VisualBasic.ChrW(12288) & "の " & Global.Microsoft.VisualBasic.ChrW(12288) & "も " & Global.Microsoft.VisualBasic.ChrW(12288) & "の"
        '
        'lblKimatsuNozeiJyutokin2
        '
        appearance62.TextHAlignAsString = "Center"
        appearance62.TextVAlignAsString = "Middle"
        Me.lblKimatsuNozeiJyutokin2.Appearance = appearance62
        Me.lblKimatsuNozeiJyutokin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuNozeiJyutokin2.JustifyPaddingLeft = 5
        Me.lblKimatsuNozeiJyutokin2.JustifyPaddingRight = 5
        Me.lblKimatsuNozeiJyutokin2.Location = New System.Drawing.Point(411, 1417)
        Me.lblKimatsuNozeiJyutokin2.Name = "lblKimatsuNozeiJyutokin2"
        Me.lblKimatsuNozeiJyutokin2.Size = New System.Drawing.Size(202, 18)
        Me.lblKimatsuNozeiJyutokin2.TabIndex = 865
        Me.lblKimatsuNozeiJyutokin2.Text = "(30)+(33)-(40)"
        '
        'lblKimatsuNozeiJyutokin1
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblKimatsuNozeiJyutokin1.Appearance = appearance27
        Me.lblKimatsuNozeiJyutokin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuNozeiJyutokin1.JustifyFull = True
        Me.lblKimatsuNozeiJyutokin1.JustifyPaddingLeft = 10
        Me.lblKimatsuNozeiJyutokin1.JustifyPaddingRight = 10
        Me.lblKimatsuNozeiJyutokin1.Location = New System.Drawing.Point(411, 1400)
        Me.lblKimatsuNozeiJyutokin1.Name = "lblKimatsuNozeiJyutokin1"
        Me.lblKimatsuNozeiJyutokin1.Size = New System.Drawing.Size(202, 18)
        Me.lblKimatsuNozeiJyutokin1.TabIndex = 864
        Me.lblKimatsuNozeiJyutokin1.Text = "期末納税充当金"
        '
        'lblJigyozei2_2
        '
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblJigyozei2_2.Appearance = appearance28
        Me.lblJigyozei2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozei2_2.Location = New System.Drawing.Point(24, 1416)
        Me.lblJigyozei2_2.Name = "lblJigyozei2_2"
        Me.lblJigyozei2_2.Size = New System.Drawing.Size(177, 18)
        Me.lblJigyozei2_2.TabIndex = 843
        Me.lblJigyozei2_2.Text = "(19の③)"
        '
        'lblJigyozei2_1
        '
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblJigyozei2_1.Appearance = appearance29
        Me.lblJigyozei2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozei2_1.JustifyFull = True
        Me.lblJigyozei2_1.JustifyPaddingLeft = 5
        Me.lblJigyozei2_1.JustifyPaddingRight = 5
        Me.lblJigyozei2_1.Location = New System.Drawing.Point(24, 1398)
        Me.lblJigyozei2_1.Name = "lblJigyozei2_1"
        Me.lblJigyozei2_1.Size = New System.Drawing.Size(177, 18)
        Me.lblJigyozei2_1.TabIndex = 842
        Me.lblJigyozei2_1.Text = "事業税及び特別法人事業税"
        '
        'lblHojinzeigakutou2
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblHojinzeigakutou2.Appearance = appearance37
        Me.lblHojinzeigakutou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakutou2.JustifyFull = True
        Me.lblHojinzeigakutou2.JustifyPaddingLeft = 10
        Me.lblHojinzeigakutou2.JustifyPaddingRight = 10
        Me.lblHojinzeigakutou2.Location = New System.Drawing.Point(24, 1378)
        Me.lblHojinzeigakutou2.Name = "lblHojinzeigakutou2"
        Me.lblHojinzeigakutou2.Size = New System.Drawing.Size(177, 18)
        Me.lblHojinzeigakutou2.TabIndex = 841
        Me.lblHojinzeigakutou2.Text = "(5の③)+(10の③)+（15の③)"
        '
        'lblHojinzeigakutou1
        '
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblHojinzeigakutou1.Appearance = appearance38
        Me.lblHojinzeigakutou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakutou1.JustifyFull = True
        Me.lblHojinzeigakutou1.JustifyPaddingLeft = 5
        Me.lblHojinzeigakutou1.JustifyPaddingRight = 5
        Me.lblHojinzeigakutou1.Location = New System.Drawing.Point(24, 1358)
        Me.lblHojinzeigakutou1.Name = "lblHojinzeigakutou1"
        Me.lblHojinzeigakutou1.Size = New System.Drawing.Size(177, 18)
        Me.lblHojinzeigakutou1.TabIndex = 840
        Me.lblHojinzeigakutou1.Text = "法人税額等"
        '
        'lblTorikuzushigaku1
        '
        appearance39.TextHAlignAsString = "Center"
        Me.lblTorikuzushigaku1.Appearance = appearance39
        Me.lblTorikuzushigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikuzushigaku1.Location = New System.Drawing.Point(3, 1365)
        Me.lblTorikuzushigaku1.Name = "lblTorikuzushigaku1"
        Me.lblTorikuzushigaku1.Size = New System.Drawing.Size(21, 64)
        Me.lblTorikuzushigaku1.TabIndex = 839
        Me.lblTorikuzushigaku1.Text = "取" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "崩" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblKei2_2
        '
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblKei2_2.Appearance = appearance40
        Me.lblKei2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei2_2.JustifyFull = True
        Me.lblKei2_2.JustifyPaddingLeft = 5
        Me.lblKei2_2.JustifyPaddingRight = 5
        Me.lblKei2_2.Location = New System.Drawing.Point(431, 1377)
        Me.lblKei2_2.Name = "lblKei2_2"
        Me.lblKei2_2.Size = New System.Drawing.Size(182, 18)
        Me.lblKei2_2.TabIndex = 815
        Me.lblKei2_2.Text = "(34)+(35)+(36)+(37)+(38)+(39)"
        '
        'lblKei2_1
        '
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblKei2_1.Appearance = appearance41
        Me.lblKei2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei2_1.Location = New System.Drawing.Point(431, 1359)
        Me.lblKei2_1.Name = "lblKei2_1"
        Me.lblKei2_1.Size = New System.Drawing.Size(182, 18)
        Me.lblKei2_1.TabIndex = 814
        Me.lblKei2_1.Text = "計"
        '
        'lblKei1_2
        '
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblKei1_2.Appearance = appearance42
        Me.lblKei1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei1_2.Location = New System.Drawing.Point(24, 1339)
        Me.lblKei1_2.Name = "lblKei1_2"
        Me.lblKei1_2.Size = New System.Drawing.Size(177, 18)
        Me.lblKei1_2.TabIndex = 804
        Me.lblKei1_2.Text = "(31)+(32)"
        '
        'lblKei1_1
        '
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblKei1_1.Appearance = appearance43
        Me.lblKei1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei1_1.Location = New System.Drawing.Point(24, 1319)
        Me.lblKei1_1.Name = "lblKei1_1"
        Me.lblKei1_1.Size = New System.Drawing.Size(177, 18)
        Me.lblKei1_1.TabIndex = 803
        Me.lblKei1_1.Text = "計"
        '
        'lblKaribaraiZeikinKeshiin
        '
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblKaribaraiZeikinKeshiin.Appearance = appearance44
        Me.lblKaribaraiZeikinKeshiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaribaraiZeikinKeshiin.JustifyFull = True
        Me.lblKaribaraiZeikinKeshiin.JustifyPaddingLeft = 5
        Me.lblKaribaraiZeikinKeshiin.JustifyPaddingRight = 5
        Me.lblKaribaraiZeikinKeshiin.Location = New System.Drawing.Point(449, 1319)
        Me.lblKaribaraiZeikinKeshiin.Name = "lblKaribaraiZeikinKeshiin"
        Me.lblKaribaraiZeikinKeshiin.Size = New System.Drawing.Size(164, 38)
        Me.lblKaribaraiZeikinKeshiin.TabIndex = 793
        Me.lblKaribaraiZeikinKeshiin.Text = "仮払税金消却"
        '
        'lblSonekiFusannyu
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblSonekiFusannyu.Appearance = appearance45
        Me.lblSonekiFusannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonekiFusannyu.JustifyFull = True
        Me.lblSonekiFusannyu.JustifyPaddingLeft = 5
        Me.lblSonekiFusannyu.JustifyPaddingRight = 5
        Me.lblSonekiFusannyu.Location = New System.Drawing.Point(449, 1241)
        Me.lblSonekiFusannyu.Name = "lblSonekiFusannyu"
        Me.lblSonekiFusannyu.Size = New System.Drawing.Size(164, 38)
        Me.lblSonekiFusannyu.TabIndex = 780
        Me.lblSonekiFusannyu.Text = "損金不算入のもの"
        '
        'lblSannyuNozeiJyutokin
        '
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Middle"
        Me.lblSannyuNozeiJyutokin.Appearance = appearance46
        Me.lblSannyuNozeiJyutokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSannyuNozeiJyutokin.JustifyFull = True
        Me.lblSannyuNozeiJyutokin.Location = New System.Drawing.Point(24, 1241)
        Me.lblSannyuNozeiJyutokin.Name = "lblSannyuNozeiJyutokin"
        Me.lblSannyuNozeiJyutokin.Size = New System.Drawing.Size(177, 38)
        Me.lblSannyuNozeiJyutokin.TabIndex = 770
        Me.lblSannyuNozeiJyutokin.Text = "損金経理をした納税充当金"
        '
        'lblSonkinFusannyu
        '
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblSonkinFusannyu.Appearance = appearance47
        Me.lblSonkinFusannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinFusannyu.Location = New System.Drawing.Point(25, 1029)
        Me.lblSonkinFusannyu.Name = "lblSonkinFusannyu"
        Me.lblSonkinFusannyu.Size = New System.Drawing.Size(15, 143)
        Me.lblSonkinFusannyu.TabIndex = 606
        Me.lblSonkinFusannyu.Text = "損金不算入のもの"
        '
        'lblSonkinSannyu
        '
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.lblSonkinSannyu.Appearance = appearance48
        Me.lblSonkinSannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyu.Location = New System.Drawing.Point(24, 933)
        Me.lblSonkinSannyu.Name = "lblSonkinSannyu"
        Me.lblSonkinSannyu.Size = New System.Drawing.Size(17, 95)
        Me.lblSonkinSannyu.TabIndex = 586
        Me.lblSonkinSannyu.Text = "損金算入のもの"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(23, 1)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 1171)
        Me.JalnorexLine13.TabIndex = 880
        Me.JalnorexLine13.TabStop = False
        '
        'lblJigyozeiKei
        '
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.lblJigyozeiKei.Appearance = appearance49
        Me.lblJigyozeiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiKei.Location = New System.Drawing.Point(23, 892)
        Me.lblJigyozeiKei.Name = "lblJigyozeiKei"
        Me.lblJigyozeiKei.Size = New System.Drawing.Size(113, 37)
        Me.lblJigyozeiKei.TabIndex = 523
        Me.lblJigyozeiKei.Text = "計"
        '
        'lblJigyozeiToukiTyukan
        '
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblJigyozeiToukiTyukan.Appearance = appearance50
        Me.lblJigyozeiToukiTyukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiToukiTyukan.JustifyFull = True
        Me.lblJigyozeiToukiTyukan.JustifyPaddingLeft = 5
        Me.lblJigyozeiToukiTyukan.JustifyPaddingRight = 5
        Me.lblJigyozeiToukiTyukan.Location = New System.Drawing.Point(24, 868)
        Me.lblJigyozeiToukiTyukan.Name = "lblJigyozeiToukiTyukan"
        Me.lblJigyozeiToukiTyukan.Size = New System.Drawing.Size(112, 21)
        Me.lblJigyozeiToukiTyukan.TabIndex = 521
        Me.lblJigyozeiToukiTyukan.Text = "当期中間分"
        '
        'lblJigyozei
        '
        appearance51.TextHAlignAsString = "Center"
        Me.lblJigyozei.Appearance = appearance51
        Me.lblJigyozei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozei.Location = New System.Drawing.Point(3, 758)
        Me.lblJigyozei.Name = "lblJigyozei"
        Me.lblJigyozei.Size = New System.Drawing.Size(21, 165)
        Me.lblJigyozei.TabIndex = 499
        Me.lblJigyozei.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "及" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "特" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "人" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "税"
        '
        'lblShityosonKei
        '
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        Me.lblShityosonKei.Appearance = appearance52
        Me.lblShityosonKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonKei.Location = New System.Drawing.Point(24, 703)
        Me.lblShityosonKei.Name = "lblShityosonKei"
        Me.lblShityosonKei.Size = New System.Drawing.Size(111, 38)
        Me.lblShityosonKei.TabIndex = 424
        Me.lblShityosonKei.Text = "計"
        '
        'lblShityosonKakutei
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblShityosonKakutei.Appearance = appearance54
        Me.lblShityosonKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonKakutei.JustifyFull = True
        Me.lblShityosonKakutei.JustifyPaddingLeft = 10
        Me.lblShityosonKakutei.JustifyPaddingRight = 10
        Me.lblShityosonKakutei.Location = New System.Drawing.Point(42, 653)
        Me.lblShityosonKakutei.Name = "lblShityosonKakutei"
        Me.lblShityosonKakutei.Size = New System.Drawing.Size(94, 48)
        Me.lblShityosonKakutei.TabIndex = 423
        Me.lblShityosonKakutei.Text = "確定"
        '
        'lblShityosonTyukan
        '
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblShityosonTyukan.Appearance = appearance55
        Me.lblShityosonTyukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonTyukan.JustifyFull = True
        Me.lblShityosonTyukan.JustifyPaddingLeft = 10
        Me.lblShityosonTyukan.JustifyPaddingRight = 10
        Me.lblShityosonTyukan.Location = New System.Drawing.Point(42, 629)
        Me.lblShityosonTyukan.Name = "lblShityosonTyukan"
        Me.lblShityosonTyukan.Size = New System.Drawing.Size(94, 21)
        Me.lblShityosonTyukan.TabIndex = 422
        Me.lblShityosonTyukan.Text = "中間"
        '
        'lblShityosonToukibun
        '
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.lblShityosonToukibun.Appearance = appearance57
        Me.lblShityosonToukibun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonToukibun.Location = New System.Drawing.Point(23, 630)
        Me.lblShityosonToukibun.Name = "lblShityosonToukibun"
        Me.lblShityosonToukibun.Size = New System.Drawing.Size(18, 66)
        Me.lblShityosonToukibun.TabIndex = 410
        Me.lblShityosonToukibun.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'lblShityoson
        '
        appearance58.TextHAlignAsString = "Center"
        Me.lblShityoson.Appearance = appearance58
        Me.lblShityoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityoson.Location = New System.Drawing.Point(3, 542)
        Me.lblShityoson.Name = "lblShityoson"
        Me.lblShityoson.Size = New System.Drawing.Size(21, 168)
        Me.lblShityoson.TabIndex = 400
        Me.lblShityoson.Text = "市" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "町" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "村" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "民" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "税"
        '
        'lblDofukenKei
        '
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblDofukenKei.Appearance = appearance60
        Me.lblDofukenKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenKei.Location = New System.Drawing.Point(24, 465)
        Me.lblDofukenKei.Name = "lblDofukenKei"
        Me.lblDofukenKei.Size = New System.Drawing.Size(112, 38)
        Me.lblDofukenKei.TabIndex = 308
        Me.lblDofukenKei.Text = "計"
        '
        'lblDofukenTyukan
        '
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblDofukenTyukan.Appearance = appearance61
        Me.lblDofukenTyukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenTyukan.JustifyFull = True
        Me.lblDofukenTyukan.JustifyPaddingLeft = 10
        Me.lblDofukenTyukan.JustifyPaddingRight = 10
        Me.lblDofukenTyukan.Location = New System.Drawing.Point(42, 368)
        Me.lblDofukenTyukan.Name = "lblDofukenTyukan"
        Me.lblDofukenTyukan.Size = New System.Drawing.Size(94, 46)
        Me.lblDofukenTyukan.TabIndex = 311
        Me.lblDofukenTyukan.Text = "中間"
        '
        'lblDofukenKakutei
        '
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblDofukenKakutei.Appearance = appearance63
        Me.lblDofukenKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenKakutei.JustifyFull = True
        Me.lblDofukenKakutei.JustifyPaddingLeft = 10
        Me.lblDofukenKakutei.JustifyPaddingRight = 10
        Me.lblDofukenKakutei.Location = New System.Drawing.Point(42, 415)
        Me.lblDofukenKakutei.Name = "lblDofukenKakutei"
        Me.lblDofukenKakutei.Size = New System.Drawing.Size(94, 49)
        Me.lblDofukenKakutei.TabIndex = 307
        Me.lblDofukenKakutei.Text = "確定"
        '
        'lblDofukenToukiBun
        '
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblDofukenToukiBun.Appearance = appearance64
        Me.lblDofukenToukiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenToukiBun.Location = New System.Drawing.Point(26, 367)
        Me.lblDofukenToukiBun.Name = "lblDofukenToukiBun"
        Me.lblDofukenToukiBun.Size = New System.Drawing.Size(15, 97)
        Me.lblDofukenToukiBun.TabIndex = 294
        Me.lblDofukenToukiBun.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblDofukenmin
        '
        appearance65.TextHAlignAsString = "Center"
        Me.lblDofukenmin.Appearance = appearance65
        Me.lblDofukenmin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenmin.Location = New System.Drawing.Point(3, 263)
        Me.lblDofukenmin.Name = "lblDofukenmin"
        Me.lblDofukenmin.Size = New System.Drawing.Size(21, 224)
        Me.lblDofukenmin.TabIndex = 284
        Me.lblDofukenmin.Text = "道" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "府" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "県" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "民" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "税"
        '
        'lblHojinKei
        '
        appearance66.TextHAlignAsString = "Center"
        appearance66.TextVAlignAsString = "Middle"
        Me.lblHojinKei.Appearance = appearance66
        Me.lblHojinKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKei.Location = New System.Drawing.Point(24, 209)
        Me.lblHojinKei.Name = "lblHojinKei"
        Me.lblHojinKei.Size = New System.Drawing.Size(112, 36)
        Me.lblHojinKei.TabIndex = 270
        Me.lblHojinKei.Text = "計"
        '
        'lblHojinToukiBun
        '
        appearance67.TextHAlignAsString = "Center"
        appearance67.TextVAlignAsString = "Middle"
        Me.lblHojinToukiBun.Appearance = appearance67
        Me.lblHojinToukiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinToukiBun.Location = New System.Drawing.Point(25, 130)
        Me.lblHojinToukiBun.Name = "lblHojinToukiBun"
        Me.lblHojinToukiBun.Size = New System.Drawing.Size(16, 77)
        Me.lblHojinToukiBun.TabIndex = 203
        Me.lblHojinToukiBun.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblNo2
        '
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = appearance68
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(138, 64)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 60)
        Me.lblNo2.TabIndex = 200
        Me.lblNo2.Text = "2"
        '
        'lblNo1
        '
        appearance69.TextHAlignAsString = "Center"
        appearance69.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = appearance69
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(138, 4)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 59)
        Me.lblNo1.TabIndex = 153
        Me.lblNo1.Text = "1"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.LineWidth = 2
        Me.JalnorexLine68.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(2, 1436)
        Me.JalnorexLine68.TabIndex = 928
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(633, 1201)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine61.TabIndex = 921
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(613, 1201)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine60.TabIndex = 920
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(410, 1201)
        Me.JalnorexLine59.Name = "JalnorexLine59"
    End Sub

End Class
