Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナーで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x01_2))
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection11 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Bottom"
        lblKanbenKeisanKimatsu1_1.Appearance = Appearance92
        lblKanbenKeisanKimatsu1_1.BackColorInternal = System.Drawing.Color.Transparent
        lblKanbenKeisanKimatsu1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKanbenKeisanKimatsu1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanbenKeisanKimatsu1_1.JustifyFull = True
        lblKanbenKeisanKimatsu1_1.JustifyPaddingLeft = 2
        lblKanbenKeisanKimatsu1_1.JustifyPaddingRight = 2
        Me.lblKanbenKeisanKimatsu1_1.Location = New System.Drawing.Point(340, 261)
        Me.lblKanbenKeisanKimatsu1_1.Name = "lblKanbenKeisanKimatsu1_1"
        Me.lblKanbenKeisanKimatsu1_1.Size = New System.Drawing.Size(83, 22)
        Me.lblKanbenKeisanKimatsu1_1.TabIndex = 3007
        lblKanbenKeisanKimatsu1_1.Text = "配当等の"
        Appearance113.TextVAlignAsString = "Middle"
        lblKobetsuKojoShotoku1_2.Appearance = Appearance113
        lblKobetsuKojoShotoku1_2.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuKojoShotoku1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuKojoShotoku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKobetsuKojoShotoku1_2.JustifyFull = True
        lblKobetsuKojoShotoku1_2.JustifyPaddingLeft = 4
        lblKobetsuKojoShotoku1_2.JustifyPaddingRight = 4
        Me.lblKobetsuKojoShotoku1_2.Location = New System.Drawing.Point(648, 62)
        Me.lblKobetsuKojoShotoku1_2.Name = "lblKobetsuKojoShotoku1_2"
        Me.lblKobetsuKojoShotoku1_2.Size = New System.Drawing.Size(120, KambenDefultRows)
        Me.lblKobetsuKojoShotoku1_2.TabIndex = 2968
        lblKobetsuKojoShotoku1_2.Text = "所得税額"
        Appearance114.TextVAlignAsString = "Middle"
        lblKobetsuInyoKbn1.Appearance = Appearance114
        lblKobetsuInyoKbn1.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuInyoKbn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuInyoKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuInyoKbn1.Location = New System.Drawing.Point(777, 51)
        Me.lblKobetsuInyoKbn1.Name = "lblKobetsuInyoKbn1"
        Me.lblKobetsuInyoKbn1.Size = New System.Drawing.Size(42, 36)
        Me.lblKobetsuInyoKbn1.TabIndex = 2967
        lblKobetsuInyoKbn1.Text = "八(一)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "引 用"
        JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine57.Location = New System.Drawing.Point(770, 45)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine57.TabIndex = 2966
        Me.JalnorexLine57.TabStop = False
        JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine50.Location = New System.Drawing.Point(21, 46)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 215)
        Me.JalnorexLine50.TabIndex = 2945
        Me.JalnorexLine50.TabStop = False
        JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.A
        Me.JalnorexLine88.Location = New System.Drawing.Point(21, 108)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine88.TabIndex = 2959
        Me.JalnorexLine88.TabStop = False
        Me.dgdKobetsuHo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKobetsuHo1.Controls.Add(Me.shtKobetsuHo1)
        Me.dgdKobetsuHo1.KeepHighlighted = False
        Me.dgdKobetsuHo1.Location = New System.Drawing.Point(22, 108)
        Me.dgdKobetsuHo1.Name = "dgdKobetsuHo1"
        Me.dgdKobetsuHo1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKobetsuHo1.ShowTabs = False
        Me.dgdKobetsuHo1.Size = New System.Drawing.Size(802, 152)
        Me.dgdKobetsuHo1.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKobetsuHo1.TabIndex = 6
        Me.shtKobetsuHo1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKobetsuHo1.CustomToolTipInfo = SheetToolTipDataCollection11
        Me.shtKobetsuHo1.Data = CType(resources.GetObject("shtKobetsuHo1.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKobetsuHo1.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Paper_HelpB
        Me.shtKobetsuHo1.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKobetsuHo1.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKobetsuHo1.Location = New System.Drawing.Point(0, 0)
        Me.shtKobetsuHo1.Name = "shtKobetsuHo1"
        Me.shtKobetsuHo1.Size = New System.Drawing.Size(785, 152)
        Me.shtKobetsuHo1.TabIndex = 5
        Me.shtKobetsuHo1.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.A
        Me.JalnorexLine59.Location = New System.Drawing.Point(223, 93)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(603, 1)
        Me.JalnorexLine59.TabIndex = 2953
        Me.JalnorexLine59.TabStop = False
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblKobetsuKojoShotokuNo.Appearance = Appearance1
        lblKobetsuKojoShotokuNo.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuKojoShotokuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuKojoShotokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuKojoShotokuNo.Location = New System.Drawing.Point(648, 95)
        Me.lblKobetsuKojoShotokuNo.Name = "lblKobetsuKojoShotokuNo"
        Me.lblKobetsuKojoShotokuNo.Size = New System.Drawing.Size(120, 14)
        Me.lblKobetsuKojoShotokuNo.TabIndex = 2965
        lblKobetsuKojoShotokuNo.Text = "12"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        lblShoyuKikanWariaiNo.Appearance = Appearance2
        lblShoyuKikanWariaiNo.BackColorInternal = System.Drawing.Color.Transparent
        lblShoyuKikanWariaiNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShoyuKikanWariaiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuKikanWariaiNo.Location = New System.Drawing.Point(592, 95)
        Me.lblShoyuKikanWariaiNo.Name = "lblShoyuKikanWariaiNo"
        Me.lblShoyuKikanWariaiNo.Size = New System.Drawing.Size(55, 14)
        Me.lblShoyuKikanWariaiNo.TabIndex = 2964
        lblShoyuKikanWariaiNo.Text = "11"
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        lblShoyuKikanNo.Appearance = Appearance3
        lblShoyuKikanNo.BackColorInternal = System.Drawing.Color.Transparent
        lblShoyuKikanNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShoyuKikanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuKikanNo.Location = New System.Drawing.Point(529, 95)
        Me.lblShoyuKikanNo.Name = "lblShoyuKikanNo"
        Me.lblShoyuKikanNo.Size = New System.Drawing.Size(62, 14)
        Me.lblShoyuKikanNo.TabIndex = 2963
        lblShoyuKikanNo.Text = "10"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        lblKisoKikanNo.Appearance = Appearance4
        lblKisoKikanNo.BackColorInternal = System.Drawing.Color.Transparent
        lblKisoKikanNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKisoKikanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKisoKikanNo.Location = New System.Drawing.Point(466, 95)
        Me.lblKisoKikanNo.Name = "lblKisoKikanNo"
        Me.lblKisoKikanNo.Size = New System.Drawing.Size(62, 14)
        Me.lblKisoKikanNo.TabIndex = 2962
        lblKisoKikanNo.Text = "9"
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        lblKobetsuShotokuNo.Appearance = Appearance5
        lblKobetsuShotokuNo.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuShotokuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuShotokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuShotokuNo.Location = New System.Drawing.Point(344, 95)
        Me.lblKobetsuShotokuNo.Name = "lblKobetsuShotokuNo"
        Me.lblKobetsuShotokuNo.Size = New System.Drawing.Size(120, 14)
        Me.lblKobetsuShotokuNo.TabIndex = 2961
        lblKobetsuShotokuNo.Text = "8"
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        lblKobetsuShunyuNo.Appearance = Appearance6
        lblKobetsuShunyuNo.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuShunyuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuShunyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuShunyuNo.Location = New System.Drawing.Point(223, 95)
        Me.lblKobetsuShunyuNo.Name = "lblKobetsuShunyuNo"
        Me.lblKobetsuShunyuNo.Size = New System.Drawing.Size(120, 14)
        Me.lblKobetsuShunyuNo.TabIndex = 2960
        lblKobetsuShunyuNo.Text = "7"
        JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine51.Location = New System.Drawing.Point(222, 45)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine51.TabIndex = 2958
        Me.JalnorexLine51.TabStop = False
        JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine52.Location = New System.Drawing.Point(343, 45)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine52.TabIndex = 2957
        Me.JalnorexLine52.TabStop = False
        JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine53.Location = New System.Drawing.Point(465, 45)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine53.TabIndex = 2956
        Me.JalnorexLine53.TabStop = False
        JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine54.Location = New System.Drawing.Point(528, 45)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine54.TabIndex = 2955
        Me.JalnorexLine54.TabStop = False
        JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine55.Location = New System.Drawing.Point(591, 45)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine55.TabIndex = 2954
        Me.JalnorexLine55.TabStop = False
        JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine56.Location = New System.Drawing.Point(647, 45)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine56.TabIndex = 2952
        Me.JalnorexLine56.TabStop = False
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        lblKobetsuKojoShotoku1_3.Appearance = Appearance7
        lblKobetsuKojoShotoku1_3.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuKojoShotoku1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuKojoShotoku1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuKojoShotoku1_3.Location = New System.Drawing.Point(648, 75)
        Me.lblKobetsuKojoShotoku1_3.Name = "lblKobetsuKojoShotoku1_3"
        Me.lblKobetsuKojoShotoku1_3.Size = New System.Drawing.Size(120, 18)
        Me.lblKobetsuKojoShotoku1_3.TabIndex = 2951
        lblKobetsuKojoShotoku1_3.Text = "(8)×(11)"
        Appearance8.TextVAlignAsString = "Middle"
        lblKobetsuKojoShotoku1_1.Appearance = Appearance8
        lblKobetsuKojoShotoku1_1.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuKojoShotoku1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuKojoShotoku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKobetsuKojoShotoku1_1.JustifyFull = True
        lblKobetsuKojoShotoku1_1.JustifyPaddingLeft = 4
        lblKobetsuKojoShotoku1_1.JustifyPaddingRight = 4
        Me.lblKobetsuKojoShotoku1_1.Location = New System.Drawing.Point(648, 49)
        Me.lblKobetsuKojoShotoku1_1.Name = "lblKobetsuKojoShotoku1_1"
        Me.lblKobetsuKojoShotoku1_1.Size = New System.Drawing.Size(120, KambenDefultRows)
        Me.lblKobetsuKojoShotoku1_1.TabIndex = 2950
        lblKobetsuKojoShotoku1_1.Text = "控除を受ける"
        Appearance9.TextVAlignAsString = "Middle"
        lblKobetsuShotoku1.Appearance = Appearance9
        lblKobetsuShotoku1.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuShotoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKobetsuShotoku1.JustifyFull = True
        lblKobetsuShotoku1.JustifyPaddingLeft = 5
        lblKobetsuShotoku1.JustifyPaddingRight = 5
        Me.lblKobetsuShotoku1.Location = New System.Drawing.Point(343, 59)
        Me.lblKobetsuShotoku1.Name = "lblKobetsuShotoku1"
        Me.lblKobetsuShotoku1.Size = New System.Drawing.Size(121, 20)
        Me.lblKobetsuShotoku1.TabIndex = 2948
        lblKobetsuShotoku1.Text = "所得税額"
        Appearance10.TextVAlignAsString = "Middle"
        lblKobetsuShunyu1.Appearance = Appearance10
        lblKobetsuShunyu1.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuShunyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKobetsuShunyu1.JustifyFull = True
        lblKobetsuShunyu1.JustifyPaddingLeft = 8
        lblKobetsuShunyu1.JustifyPaddingRight = 8
        Me.lblKobetsuShunyu1.Location = New System.Drawing.Point(222, 59)
        Me.lblKobetsuShunyu1.Name = "lblKobetsuShunyu1"
        Me.lblKobetsuShunyu1.Size = New System.Drawing.Size(121, 20)
        Me.lblKobetsuShunyu1.TabIndex = 2947
        lblKobetsuShunyu1.Text = "収入金額"
        Appearance11.TextVAlignAsString = "Middle"
        lblKobetsuMeigara1.Appearance = Appearance11
        lblKobetsuMeigara1.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuMeigara1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuMeigara1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKobetsuMeigara1.JustifyFull = True
        Me.lblKobetsuMeigara1.Location = New System.Drawing.Point(56, 55)
        Me.lblKobetsuMeigara1.Name = "lblKobetsuMeigara1"
        Me.lblKobetsuMeigara1.Size = New System.Drawing.Size(135, 44)
        Me.lblKobetsuMeigara1.TabIndex = 2946
        lblKobetsuMeigara1.Text = "銘柄"
        Appearance12.TextVAlignAsString = "Middle"
        lblKobetsuHo1.Appearance = Appearance12
        lblKobetsuHo1.BackColorInternal = System.Drawing.Color.Transparent
        lblKobetsuHo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKobetsuHo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuHo1.Location = New System.Drawing.Point(2, 48)
        Me.lblKobetsuHo1.Name = "lblKobetsuHo1"
        Me.lblKobetsuHo1.Size = New System.Drawing.Size(22, 206)
        Me.lblKobetsuHo1.TabIndex = 2944
        lblKobetsuHo1.Text = "個" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "よ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "場" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合"
        JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.A
        Me.JalnorexLine49.Location = New System.Drawing.Point(1, 45)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine49.TabIndex = 2942
        Me.JalnorexLine49.TabStop = False
        Appearance13.TextVAlignAsString = "Middle"
        lblShotokuzeiKeisan1_1.Appearance = Appearance13
        lblShotokuzeiKeisan1_1.BackColorInternal = System.Drawing.Color.Transparent
        lblShotokuzeiKeisan1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShotokuzeiKeisan1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuzeiKeisan1_1.Location = New System.Drawing.Point(10, 2)
        Me.lblShotokuzeiKeisan1_1.Name = "lblShotokuzeiKeisan1_1"
        Me.lblShotokuzeiKeisan1_1.Size = New System.Drawing.Size(804, 14)
        Me.lblShotokuzeiKeisan1_1.TabIndex = 2939
        lblShotokuzeiKeisan1_1.Text = "剰余金の配当（特定公社債等運用投資信託の受益権及び特定目的信託の社債的受益権に係るものを除く。）、利益の配当、剰余金の"
        Appearance14.TextVAlignAsString = "Middle"
        lblShotokuzeiKeisan1_2.Appearance = Appearance14
        lblShotokuzeiKeisan1_2.BackColorInternal = System.Drawing.Color.Transparent
        lblShotokuzeiKeisan1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShotokuzeiKeisan1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuzeiKeisan1_2.Location = New System.Drawing.Point(10, KambenDefultRows)
        Me.lblShotokuzeiKeisan1_2.Name = "lblShotokuzeiKeisan1_2"
        Me.lblShotokuzeiKeisan1_2.Size = New System.Drawing.Size(804, 14)
        Me.lblShotokuzeiKeisan1_2.TabIndex = 2938
        lblShotokuzeiKeisan1_2.Text = "分配及び金銭の分配（みなし配当等を除く。）、集団投資信託（合同運用信託、公社債投資信託及び公社債等運用投資信託（特定公"
        Appearance15.TextVAlignAsString = "Middle"
        lblShoyuKikanWariai1.Appearance = Appearance15
        lblShoyuKikanWariai1.BackColorInternal = System.Drawing.Color.Transparent
        lblShoyuKikanWariai1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShoyuKikanWariai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuKikanWariai1.Location = New System.Drawing.Point(593, 51)
        Me.lblShoyuKikanWariai1.Name = "lblShoyuKikanWariai1"
        Me.lblShoyuKikanWariai1.Size = New System.Drawing.Size(56, 36)
        Me.lblShoyuKikanWariai1.TabIndex = 2973
        lblShoyuKikanWariai1.Text = "所有期間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "割    合"
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        lblKisoKikan1.Appearance = Appearance16
        lblKisoKikan1.BackColorInternal = System.Drawing.Color.Transparent
        lblKisoKikan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKisoKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKisoKikan1.Location = New System.Drawing.Point(467, 47)
        Me.lblKisoKikan1.Name = "lblKisoKikan1"
        Me.lblKisoKikan1.Size = New System.Drawing.Size(62, 46)
        Me.lblKisoKikan1.TabIndex = 2971
        lblKisoKikan1.Text = "配当等の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算期間"
        Appearance17.TextVAlignAsString = "Middle"
        lblShoyuKikan1_3.Appearance = Appearance17
        lblShoyuKikan1_3.BackColorInternal = System.Drawing.Color.Transparent
        lblShoyuKikan1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShoyuKikan1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuKikan1_3.Location = New System.Drawing.Point(533, 65)
        Me.lblShoyuKikan1_3.Name = "lblShoyuKikan1_3"
        Me.lblShoyuKikan1_3.Size = New System.Drawing.Size(60, 24)
        Me.lblShoyuKikan1_3.TabIndex = 3053
        lblShoyuKikan1_3.Text = "元本所有" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期　　間"
        Appearance18.TextVAlignAsString = "Middle"
        lblShoyuKikan1_2.Appearance = Appearance18
        lblShoyuKikan1_2.BackColorInternal = System.Drawing.Color.Transparent
        lblShoyuKikan1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShoyuKikan1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuKikan1_2.Location = New System.Drawing.Point(538, 50)
        Me.lblShoyuKikan1_2.Name = "lblShoyuKikan1_2"
        Me.lblShoyuKikan1_2.Size = New System.Drawing.Size(60, 17)
        Me.lblShoyuKikan1_2.TabIndex = 2972
        lblShoyuKikan1_2.Text = "　のうち" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.A
        Me.JalnorexLine2.Location = New System.Drawing.Point(2, 420)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine2.TabIndex = 2906
        Me.JalnorexLine2.TabStop = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlFukaShihon)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsB06x01_2"
        Me.ReportClassName = New String() {"HtsB06x01EditControl"}
        Me.Size = New System.Drawing.Size(852, 595)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlFukaShihon, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.txtKoshasaiYochokinKazeiShotokuZei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoshasaiYochokinShunyuKin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShintakuShuekiShunyuUchi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShintakuShuekiKazeiShotokuUchi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShintakuShuekiKojoShotokuUchi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoshasaiYochokinKojoShotokuZei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReikiHaitoShunyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReikiHaitoKazeiShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReikiHaitoKojoShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShintakuShuekiShunyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShintakuShuekiKazeiShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShintakuShuekiKojoShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaribikisaiShunyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaribikisaiKazeiShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaribikisaiKojoShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShunyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherKazeiShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherKojoShotoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShotokuTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoShotokuTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFukaShihon.ResumeLayout(False)
        CType(Me.txtKojoShotokuTotal1Uchi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShotokuKojo.ResumeLayout(False)
        Me.dgdKanbenHo1.ResumeLayout(False)
        CType(Me.shtKanbenHo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdSonota1.ResumeLayout(False)
        CType(Me.shtSonota1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherMeisaiShunyuTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShotokuTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKobetsuHo1.ResumeLayout(False)
        CType(Me.shtKobetsuHo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
