Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.linDozokuKabushikiHanteiRate.Location = New System.Drawing.Point(170, 100)
        Me.linDozokuKabushikiHanteiRate.Name = "linDozokuKabushikiHanteiRate"
        Me.linDozokuKabushikiHanteiRate.Size = New System.Drawing.Size(20, 1)
        Me.linDozokuKabushikiHanteiRate.TabIndex = 449
        Me.linDozokuKabushikiHanteiRate.TabStop = False
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(436, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 350)
        Me.JalnorexLine12.TabIndex = 19
        Me.JalnorexLine12.TabStop = False
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblHanteiKijunMeisai.Appearance = Appearance85
        Me.lblHanteiKijunMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanteiKijunMeisai.Location = New System.Drawing.Point(88, 404)
        Me.lblHanteiKijunMeisai.Name = "lblHanteiKijunMeisai"
        Me.lblHanteiKijunMeisai.Size = New System.Drawing.Size(593, 14)
        Me.lblHanteiKijunMeisai.TabIndex = 55
        Me.lblHanteiKijunMeisai.Text = "判　 定　 基　 準　 と　 な　 る　 株　 主　 等　 の　 株　 式　 数　 等　 の　 明　 細"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblTani4.Appearance = Appearance86
        Me.lblTani4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani4.Location = New System.Drawing.Point(776, 56)
        Me.lblTani4.Name = "lblTani4"
        Me.lblTani4.Size = New System.Drawing.Size(16, 15)
        Me.lblTani4.TabIndex = 51
        Me.lblTani4.Text = "％"
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 422)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine13.TabIndex = 35
        Me.JalnorexLine13.TabStop = False
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblTani1.Appearance = Appearance87
        Me.lblTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani1.Location = New System.Drawing.Point(373, 88)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(17, 15)
        Me.lblTani1.TabIndex = 30
        Me.lblTani1.Text = "％"
        Me.txtKimatsuKabushikiSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuKabushikiSu.ClearAction = GrapeCity.Win.Input.ClearAction.UnboundValue
        Me.txtKimatsuKabushikiSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuKabushikiSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuKabushikiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuKabushikiSu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuKabushikiSu.Location = New System.Drawing.Point(238, 21)
        Me.txtKimatsuKabushikiSu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuKabushikiSu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuKabushikiSu.Name = "txtKimatsuKabushikiSu"
        Me.txtKimatsuKabushikiSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKimatsuKabushikiSu.Size = New System.Drawing.Size(127, 17)
        Me.txtKimatsuKabushikiSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuKabushikiSu.TabIndex = 1
        Me.txtKimatsuKabushikiSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKimatsuKabushikiSu.Value = Nothing
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblNumber6.Appearance = Appearance88
        Me.lblNumber6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber6.Location = New System.Drawing.Point(205, 208)
        Me.lblNumber6.Name = "lblNumber6"
        Me.lblNumber6.Size = New System.Drawing.Size(8, 26)
        Me.lblNumber6.TabIndex = 27
        Me.lblNumber6.Text = "6"
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblNumber5.Appearance = Appearance89
        Me.lblNumber5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber5.Location = New System.Drawing.Point(205, 168)
        Me.lblNumber5.Name = "lblNumber5"
        Me.lblNumber5.Size = New System.Drawing.Size(8, 26)
        Me.lblNumber5.TabIndex = 26
        Me.lblNumber5.Text = "5"
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblNumber4.Appearance = Appearance90
        Me.lblNumber4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber4.Location = New System.Drawing.Point(205, 128)
        Me.lblNumber4.Name = "lblNumber4"
        Me.lblNumber4.Size = New System.Drawing.Size(8, 26)
        Me.lblNumber4.TabIndex = 25
        Me.lblNumber4.Text = "4"
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine11.TabIndex = 18
        Me.JalnorexLine11.TabStop = False
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblHanteiResult.Appearance = Appearance91
        Me.lblHanteiResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanteiResult.JustifyFull = True
        Me.lblHanteiResult.Location = New System.Drawing.Point(424, 365)
        Me.lblHanteiResult.Name = "lblHanteiResult"
        Me.lblHanteiResult.Size = New System.Drawing.Size(176, 21)
        Me.lblHanteiResult.TabIndex = 24
        Me.lblHanteiResult.Text = "判定結果"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuKabushikiHanteiRate3.Appearance = Appearance92
        Me.lblTokuteiDozokuKabushikiHanteiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuKabushikiHanteiRate3.Location = New System.Drawing.Point(576, 77)
        Me.lblTokuteiDozokuKabushikiHanteiRate3.Name = "lblTokuteiDozokuKabushikiHanteiRate3"
        Me.lblTokuteiDozokuKabushikiHanteiRate3.Size = New System.Drawing.Size(25, 14)
        Me.lblTokuteiDozokuKabushikiHanteiRate3.TabIndex = 23
        Me.lblTokuteiDozokuKabushikiHanteiRate3.Text = "(1)"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuKabushikiHanteiRate2.Appearance = Appearance93
        Me.lblTokuteiDozokuKabushikiHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuKabushikiHanteiRate2.Location = New System.Drawing.Point(572, 57)
        Me.lblTokuteiDozokuKabushikiHanteiRate2.Name = "lblTokuteiDozokuKabushikiHanteiRate2"
        Me.lblTokuteiDozokuKabushikiHanteiRate2.Size = New System.Drawing.Size(32, 14)
        Me.lblTokuteiDozokuKabushikiHanteiRate2.TabIndex = 22
        Me.lblTokuteiDozokuKabushikiHanteiRate2.Text = "(11)"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuKabushikiHanteiRate1.Appearance = Appearance94
        Me.lblTokuteiDozokuKabushikiHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuKabushikiHanteiRate1.Location = New System.Drawing.Point(438, 64)
        Me.lblTokuteiDozokuKabushikiHanteiRate1.Name = "lblTokuteiDozokuKabushikiHanteiRate1"
        Me.lblTokuteiDozokuKabushikiHanteiRate1.Size = New System.Drawing.Size(128, 20)
        Me.lblTokuteiDozokuKabushikiHanteiRate1.TabIndex = 21
        Me.lblTokuteiDozokuKabushikiHanteiRate1.Text = "株式数等による判定"
        Appearance95.TextHAlignAsString = "Center"
        Me.lblJoi1JuniKabusikisu1.Appearance = Appearance95
        Me.lblJoi1JuniKabusikisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi1JuniKabusikisu1.JustifyFull = True
        Me.lblJoi1JuniKabusikisu1.Location = New System.Drawing.Point(436, 8)
        Me.lblJoi1JuniKabusikisu1.Name = "lblJoi1JuniKabusikisu1"
        Me.lblJoi1JuniKabusikisu1.Size = New System.Drawing.Size(176, 16)
        Me.lblJoi1JuniKabusikisu1.TabIndex = 20
        Me.lblJoi1JuniKabusikisu1.Text = "(21)の上位1順位の"
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(636, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine10.TabIndex = 17
        Me.JalnorexLine10.TabStop = False
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblNumber3.Appearance = Appearance96
        Me.lblNumber3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber3.Location = New System.Drawing.Point(205, 88)
        Me.lblNumber3.Name = "lblNumber3"
        Me.lblNumber3.Size = New System.Drawing.Size(10, 26)
        Me.lblNumber3.TabIndex = 16
        Me.lblNumber3.Text = "3"
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblNumber2.Appearance = Appearance97
        Me.lblNumber2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber2.Location = New System.Drawing.Point(205, 48)
        Me.lblNumber2.Name = "lblNumber2"
        Me.lblNumber2.Size = New System.Drawing.Size(10, 26)
        Me.lblNumber2.TabIndex = 15
        Me.lblNumber2.Text = "2"
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblNumber1.Appearance = Appearance98
        Me.lblNumber1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber1.Location = New System.Drawing.Point(205, 8)
        Me.lblNumber1.Name = "lblNumber1"
        Me.lblNumber1.Size = New System.Drawing.Size(10, 26)
        Me.lblNumber1.TabIndex = 14
        Me.lblNumber1.Text = "1"
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(218, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine9.TabIndex = 13
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(199, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 400)
        Me.JalnorexLine8.TabIndex = 12
        Me.JalnorexLine8.TabStop = False
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblDozokuKabushikiHanteiRate3.Appearance = Appearance99
        Me.lblDozokuKabushikiHanteiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuKabushikiHanteiRate3.Location = New System.Drawing.Point(168, 104)
        Me.lblDozokuKabushikiHanteiRate3.Name = "lblDozokuKabushikiHanteiRate3"
        Me.lblDozokuKabushikiHanteiRate3.Size = New System.Drawing.Size(25, 14)
        Me.lblDozokuKabushikiHanteiRate3.TabIndex = 11
        Me.lblDozokuKabushikiHanteiRate3.Text = "(1)"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblDozokuKabushikiHanteiRate2.Appearance = Appearance100
        Me.lblDozokuKabushikiHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuKabushikiHanteiRate2.Location = New System.Drawing.Point(168, 86)
        Me.lblDozokuKabushikiHanteiRate2.Name = "lblDozokuKabushikiHanteiRate2"
        Me.lblDozokuKabushikiHanteiRate2.Size = New System.Drawing.Size(25, 14)
        Me.lblDozokuKabushikiHanteiRate2.TabIndex = 10
        Me.lblDozokuKabushikiHanteiRate2.Text = "(2)"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblDozokuKabushikiHanteiRate1.Appearance = Appearance101
        Me.lblDozokuKabushikiHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuKabushikiHanteiRate1.Location = New System.Drawing.Point(29, 92)
        Me.lblDozokuKabushikiHanteiRate1.Name = "lblDozokuKabushikiHanteiRate1"
        Me.lblDozokuKabushikiHanteiRate1.Size = New System.Drawing.Size(139, 18)
        Me.lblDozokuKabushikiHanteiRate1.TabIndex = 9
        Me.lblDozokuKabushikiHanteiRate1.Text = "株式数等による判定"
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(25, 120)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine7.TabIndex = 8
        Me.JalnorexLine7.TabStop = False
        Me.lblJoi3JuniKabusikisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi3JuniKabusikisu1.JustifyFull = True
        Me.lblJoi3JuniKabusikisu1.Location = New System.Drawing.Point(29, 47)
        Me.lblJoi3JuniKabusikisu1.Name = "lblJoi3JuniKabusikisu1"
        Me.lblJoi3JuniKabusikisu1.Size = New System.Drawing.Size(168, 16)
        Me.lblJoi3JuniKabusikisu1.TabIndex = 7
        Me.lblJoi3JuniKabusikisu1.Text = "(19)と(21)の上位３順位の株式"
        Me.lblKimatsuKabushikiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuKabushikiSu1.JustifyFull = True
        Me.lblKimatsuKabushikiSu1.Location = New System.Drawing.Point(32, 8)
        Me.lblKimatsuKabushikiSu1.Name = "lblKimatsuKabushikiSu1"
        Me.lblKimatsuKabushikiSu1.Size = New System.Drawing.Size(159, 16)
        Me.lblKimatsuKabushikiSu1.TabIndex = 6
        Me.lblKimatsuKabushikiSu1.Text = "期末現在の発行済株式の"
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(25, 80)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine6.TabIndex = 5
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(25, 40)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine5.TabIndex = 4
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(802, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 761)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(802, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        Me.lblKimatsuKabushikiSu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuKabushikiSu2.JustifyFull = True
        Me.lblKimatsuKabushikiSu2.Location = New System.Drawing.Point(32, 24)
        Me.lblKimatsuKabushikiSu2.Name = "lblKimatsuKabushikiSu2"
        Me.lblKimatsuKabushikiSu2.Size = New System.Drawing.Size(159, 16)
        Me.lblKimatsuKabushikiSu2.TabIndex = 977
        Me.lblKimatsuKabushikiSu2.Text = "総数又は出資の総額"
        Me.lblJoi3JuniKabusikisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi3JuniKabusikisu2.JustifyFull = True
        Me.lblJoi3JuniKabusikisu2.Location = New System.Drawing.Point(29, 64)
        Me.lblJoi3JuniKabusikisu2.Name = "lblJoi3JuniKabusikisu2"
        Me.lblJoi3JuniKabusikisu2.Size = New System.Drawing.Size(168, 16)
        Me.lblJoi3JuniKabusikisu2.TabIndex = 977
        Me.lblJoi3JuniKabusikisu2.Text = "数又は出資の金額"
        Appearance102.TextHAlignAsString = "Center"
        Me.lblJoi1JuniKabusikisu2.Appearance = Appearance102
        Me.lblJoi1JuniKabusikisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi1JuniKabusikisu2.JustifyFull = True
        Me.lblJoi1JuniKabusikisu2.Location = New System.Drawing.Point(437, 24)
        Me.lblJoi1JuniKabusikisu2.Name = "lblJoi1JuniKabusikisu2"
        Me.lblJoi1JuniKabusikisu2.Size = New System.Drawing.Size(176, 16)
        Me.lblJoi1JuniKabusikisu2.TabIndex = 977
        Me.lblJoi1JuniKabusikisu2.Text = "株式数又は出資の金額"
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblNumber17.Appearance = Appearance103
        Me.lblNumber17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber17.Location = New System.Drawing.Point(615, 316)
        Me.lblNumber17.Name = "lblNumber17"
        Me.lblNumber17.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber17.TabIndex = 978
        Me.lblNumber17.Text = "17"
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblNumber10.Appearance = Appearance104
        Me.lblNumber10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber10.Location = New System.Drawing.Point(197, 370)
        Me.lblNumber10.Name = "lblNumber10"
        Me.lblNumber10.Size = New System.Drawing.Size(22, 20)
        Me.lblNumber10.TabIndex = 998
        Me.lblNumber10.Text = "10"
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblNumber16.Appearance = Appearance105
        Me.lblNumber16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber16.Location = New System.Drawing.Point(615, 266)
        Me.lblNumber16.Name = "lblNumber16"
        Me.lblNumber16.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber16.TabIndex = 1000
        Me.lblNumber16.Text = "16"
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblNumber15.Appearance = Appearance106
        Me.lblNumber15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber15.Location = New System.Drawing.Point(615, 217)
        Me.lblNumber15.Name = "lblNumber15"
        Me.lblNumber15.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber15.TabIndex = 1001
        Me.lblNumber15.Text = "15"
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblNumber14.Appearance = Appearance107
        Me.lblNumber14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber14.Location = New System.Drawing.Point(615, 167)
        Me.lblNumber14.Name = "lblNumber14"
        Me.lblNumber14.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber14.TabIndex = 1002
        Me.lblNumber14.Text = "14"
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblNumbe13.Appearance = Appearance108
        Me.lblNumbe13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumbe13.Location = New System.Drawing.Point(615, 116)
        Me.lblNumbe13.Name = "lblNumbe13"
        Me.lblNumbe13.Size = New System.Drawing.Size(21, 18)
        Me.lblNumbe13.TabIndex = 1003
        Me.lblNumbe13.Text = "13"
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblNumber12.Appearance = Appearance109
        Me.lblNumber12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber12.Location = New System.Drawing.Point(615, 67)
        Me.lblNumber12.Name = "lblNumber12"
        Me.lblNumber12.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber12.TabIndex = 1004
        Me.lblNumber12.Text = "12"
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblNumber11.Appearance = Appearance110
        Me.lblNumber11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber11.Location = New System.Drawing.Point(615, 17)
        Me.lblNumber11.Name = "lblNumber11"
        Me.lblNumber11.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber11.TabIndex = 1005
        Me.lblNumber11.Text = "11"
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblNumber18.Appearance = Appearance111
        Me.lblNumber18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber18.Location = New System.Drawing.Point(615, 367)
        Me.lblNumber18.Name = "lblNumber18"
        Me.lblNumber18.Size = New System.Drawing.Size(21, 18)
        Me.lblNumber18.TabIndex = 1008
        Me.lblNumber18.Text = "18"
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance112.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance112
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 976
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.guiTsudukigara.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.topright
        Me.guiTsudukigara.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiTsudukigara.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTsudukigara.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiTsudukigara.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTsudukigara.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblDouzokuHanteiMeisaisho)
        Me.Controls.Add(Me.pnlHtsB02)
        Me.Name = "frmHtsB02"
        Me.ReportClassName = New String() {"HtsB02Edit"}
        Me.Controls.SetChildIndex(Me.pnlHtsB02, 0)
        Me.Controls.SetChildIndex(Me.lblDouzokuHanteiMeisaisho, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHtsB02.ResumeLayout(False)
        CType(Me.txtJoi3JuniGiketsusu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuKabushikiSuUchi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiDozokuKaishaHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDozokuKaishaHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt21ShainGokeiNinzu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShain3ninIkaGokeiNinzu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJoi1JuniGiketsusu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatuGiketsuSosu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiDozokuShainHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiDozokuGiketsukenHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDozokuShainHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatuShainSosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDozokuGiketsukenHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatuGiketsuSosu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKabushikimMeisai.ResumeLayout(False)
        CType(Me.shtKabushikimMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHanteiResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKimatsuKabushikiTani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJoi1JuniKabusikisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiDozokuKabushikiHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDozokuKabushikiHanteiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJoi3JuniKabusikisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJoi1JuniKabusikisu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJoi3JuniKabusikisu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuKabushikiSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
End Class
End Namespace
