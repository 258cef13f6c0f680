Partial Public Class frmHtsSaigaiEkikin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャはデザイナーで必要です。
    'Windows フォームデザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblSashihikiKimatsuGenzaiGaku2.Name = "lblSashihikiKimatsuGenzaiGaku2"
        Me.lblSashihikiKimatsuGenzaiGaku2.Size = New System.Drawing.Size(203, 18)
        Me.lblSashihikiKimatsuGenzaiGaku2.TabIndex = 0
        Me.lblSashihikiKimatsuGenzaiGaku2.Text = "(9)-(12)"
        'lblSashihikiKimatsuGenzaiGaku1
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblSashihikiKimatsuGenzaiGaku1.Appearance = Appearance29
        Me.lblSashihikiKimatsuGenzaiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKimatsuGenzaiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKimatsuGenzaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsuGenzaiGaku1.JustifyFull = True
        Me.lblSashihikiKimatsuGenzaiGaku1.Location = New System.Drawing.Point(447, 253)
        Me.lblSashihikiKimatsuGenzaiGaku1.Name = "lblSashihikiKimatsuGenzaiGaku1"
        Me.lblSashihikiKimatsuGenzaiGaku1.Size = New System.Drawing.Size(203, 18)
        Me.lblSashihikiKimatsuGenzaiGaku1.TabIndex = 0
        Me.lblSashihikiKimatsuGenzaiGaku1.Text = "差引期末現在額"
        'lblTokiTorikuzushiTotal2
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTokiTorikuzushiTotal2.Appearance = Appearance26
        Me.lblTokiTorikuzushiTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiTorikuzushiTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiTorikuzushiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiTorikuzushiTotal2.Location = New System.Drawing.Point(475, 211)
        Me.lblTokiTorikuzushiTotal2.Name = "lblTokiTorikuzushiTotal2"
        Me.lblTokiTorikuzushiTotal2.Size = New System.Drawing.Size(175, 18)
        Me.lblTokiTorikuzushiTotal2.TabIndex = 0
        Me.lblTokiTorikuzushiTotal2.Text = "(10)+(11)"
        'lblTokiTorikuzushiTotal1
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblTokiTorikuzushiTotal1.Appearance = Appearance27
        Me.lblTokiTorikuzushiTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiTorikuzushiTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiTorikuzushiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiTorikuzushiTotal1.Location = New System.Drawing.Point(475, 193)
        Me.lblTokiTorikuzushiTotal1.Name = "lblTokiTorikuzushiTotal1"
        Me.lblTokiTorikuzushiTotal1.Size = New System.Drawing.Size(175, 18)
        Me.lblTokiTorikuzushiTotal1.TabIndex = 0
        Me.lblTokiTorikuzushiTotal1.Text = "計"
        'lblShuzenIgaiTorikuzushiGaku2
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblShuzenIgaiTorikuzushiGaku2.Appearance = Appearance28
        Me.lblShuzenIgaiTorikuzushiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenIgaiTorikuzushiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenIgaiTorikuzushiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenIgaiTorikuzushiGaku2.JustifyFull = True
        Me.lblShuzenIgaiTorikuzushiGaku2.Location = New System.Drawing.Point(475, 151)
        Me.lblShuzenIgaiTorikuzushiGaku2.Name = "lblShuzenIgaiTorikuzushiGaku2"
        Me.lblShuzenIgaiTorikuzushiGaku2.Size = New System.Drawing.Size(175, 18)
        Me.lblShuzenIgaiTorikuzushiGaku2.TabIndex = 0
        Me.lblShuzenIgaiTorikuzushiGaku2.Text = "による取崩額"
        'lblShuzenIgaiTorikuzushiGaku1
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShuzenIgaiTorikuzushiGaku1.Appearance = Appearance1
        Me.lblShuzenIgaiTorikuzushiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenIgaiTorikuzushiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenIgaiTorikuzushiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenIgaiTorikuzushiGaku1.JustifyFull = True
        Me.lblShuzenIgaiTorikuzushiGaku1.Location = New System.Drawing.Point(475, 133)
        Me.lblShuzenIgaiTorikuzushiGaku1.Name = "lblShuzenIgaiTorikuzushiGaku1"
        Me.lblShuzenIgaiTorikuzushiGaku1.Size = New System.Drawing.Size(175, 18)
        Me.lblShuzenIgaiTorikuzushiGaku1.TabIndex = 0
        Me.lblShuzenIgaiTorikuzushiGaku1.Text = "同上以外の場合"
        'lblShuzenTorikuzushiGaku2
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShuzenTorikuzushiGaku2.Appearance = Appearance2
        Me.lblShuzenTorikuzushiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenTorikuzushiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenTorikuzushiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenTorikuzushiGaku2.JustifyFull = True
        Me.lblShuzenTorikuzushiGaku2.Location = New System.Drawing.Point(475, 93)
        Me.lblShuzenTorikuzushiGaku2.Name = "lblShuzenTorikuzushiGaku2"
        Me.lblShuzenTorikuzushiGaku2.Size = New System.Drawing.Size(175, 18)
        Me.lblShuzenTorikuzushiGaku2.TabIndex = 0
        Me.lblShuzenTorikuzushiGaku2.Text = "場合の取崩額"
        'lblShuzenTorikuzushiGaku1
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShuzenTorikuzushiGaku1.Appearance = Appearance3
        Me.lblShuzenTorikuzushiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenTorikuzushiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenTorikuzushiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenTorikuzushiGaku1.JustifyFull = True
        Me.lblShuzenTorikuzushiGaku1.Location = New System.Drawing.Point(475, 75)
        Me.lblShuzenTorikuzushiGaku1.Name = "lblShuzenTorikuzushiGaku1"
        Me.lblShuzenTorikuzushiGaku1.Size = New System.Drawing.Size(175, 18)
        Me.lblShuzenTorikuzushiGaku1.TabIndex = 0
        Me.lblShuzenTorikuzushiGaku1.Text = "修繕等をした"
        'lblGensan
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblGensan.Appearance = Appearance4
        Me.lblGensan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensan.Location = New System.Drawing.Point(446, 307)
        Me.lblGensan.Name = "lblGensan"
        Me.lblGensan.Size = New System.Drawing.Size(16, 107)
        Me.lblGensan.TabIndex = 0
        Me.lblGensan.Text = "減" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        'lblTokiTorikuzushiGaku
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTokiTorikuzushiGaku.Appearance = Appearance17
        Me.lblTokiTorikuzushiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiTorikuzushiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiTorikuzushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiTorikuzushiGaku.Location = New System.Drawing.Point(446, 69)
        Me.lblTokiTorikuzushiGaku.Name = "lblTokiTorikuzushiGaku"
        Me.lblTokiTorikuzushiGaku.Size = New System.Drawing.Size(16, 167)
        Me.lblTokiTorikuzushiGaku.TabIndex = 0
        Me.lblTokiTorikuzushiGaku.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "崩" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        'lblKishuGenzaiGaku
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKishuGenzaiGaku.Appearance = Appearance37
        Me.lblKishuGenzaiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKishuGenzaiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKishuGenzaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzaiGaku.JustifyFull = True
        Me.lblKishuGenzaiGaku.Location = New System.Drawing.Point(447, 31)
        Me.lblKishuGenzaiGaku.Name = "lblKishuGenzaiGaku"
        Me.lblKishuGenzaiGaku.Size = New System.Drawing.Size(203, 18)
        Me.lblKishuGenzaiGaku.TabIndex = 0
        Me.lblKishuGenzaiGaku.Text = "期首現在額"
        'lblZeimuKeisanTokubetsuGaku
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblZeimuKeisanTokubetsuGaku.Appearance = Appearance18
        Me.lblZeimuKeisanTokubetsuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeimuKeisanTokubetsuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeimuKeisanTokubetsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimuKeisanTokubetsuGaku.JustifyFull = True
        Me.lblZeimuKeisanTokubetsuGaku.Location = New System.Drawing.Point(447, 13)
        Me.lblZeimuKeisanTokubetsuGaku.Name = "lblZeimuKeisanTokubetsuGaku"
        Me.lblZeimuKeisanTokubetsuGaku.Size = New System.Drawing.Size(203, 18)
        Me.lblZeimuKeisanTokubetsuGaku.TabIndex = 0
        Me.lblZeimuKeisanTokubetsuGaku.Text = "(内)税務計算上の災害損失特別勘定額"
        'lblYokukiKurikoshiGakuKeisan
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuKeisan.Appearance = Appearance6
        Me.lblYokukiKurikoshiGakuKeisan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshiGakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiGakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuKeisan.Location = New System.Drawing.Point(418, 8)
        Me.lblYokukiKurikoshiGakuKeisan.Name = "lblYokukiKurikoshiGakuKeisan"
        Me.lblYokukiKurikoshiGakuKeisan.Size = New System.Drawing.Size(16, 466)
        Me.lblYokukiKurikoshiGakuKeisan.TabIndex = 0
        Me.lblYokukiKurikoshiGakuKeisan.Text = "翌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "繰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "越" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        'lblTokiEkikinSannyuGaku
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinSannyuGaku.Appearance = Appearance7
        Me.lblTokiEkikinSannyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiEkikinSannyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinSannyuGaku.Location = New System.Drawing.Point(7, 187)
        Me.lblTokiEkikinSannyuGaku.Name = "lblTokiEkikinSannyuGaku"
        Me.lblTokiEkikinSannyuGaku.Size = New System.Drawing.Size(16, 287)
        Me.lblTokiEkikinSannyuGaku.TabIndex = 0
        Me.lblTokiEkikinSannyuGaku.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "益" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        'lblEkikinSannyuGaku
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblEkikinSannyuGaku.Appearance = Appearance8
        Me.lblEkikinSannyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEkikinSannyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEkikinSannyuGaku.JustifyFull = True
        Me.lblEkikinSannyuGaku.Location = New System.Drawing.Point(35, 442)
        Me.lblEkikinSannyuGaku.Name = "lblEkikinSannyuGaku"
        Me.lblEkikinSannyuGaku.Size = New System.Drawing.Size(207, 18)
        Me.lblEkikinSannyuGaku.TabIndex = 0
        Me.lblEkikinSannyuGaku.Text = "益金算入額"
        'lblYoTorikuzushiGaku
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblYoTorikuzushiGaku.Appearance = Appearance9
        Me.lblYoTorikuzushiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoTorikuzushiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoTorikuzushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoTorikuzushiGaku.JustifyFull = True
        Me.lblYoTorikuzushiGaku.Location = New System.Drawing.Point(35, 382)
        Me.lblYoTorikuzushiGaku.Name = "lblYoTorikuzushiGaku"
        Me.lblYoTorikuzushiGaku.Size = New System.Drawing.Size(207, 18)
        Me.lblYoTorikuzushiGaku.TabIndex = 0
        Me.lblYoTorikuzushiGaku.Text = "要取崩額"
        'lblLastTorikuzushiNendoGaku2
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblLastTorikuzushiNendoGaku2.Appearance = Appearance10
        Me.lblLastTorikuzushiNendoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblLastTorikuzushiNendoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblLastTorikuzushiNendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLastTorikuzushiNendoGaku2.JustifyFull = True
        Me.lblLastTorikuzushiNendoGaku2.Location = New System.Drawing.Point(35, 340)
        Me.lblLastTorikuzushiNendoGaku2.Name = "lblLastTorikuzushiNendoGaku2"
        Me.lblLastTorikuzushiNendoGaku2.Size = New System.Drawing.Size(207, 18)
        Me.lblLastTorikuzushiNendoGaku2.TabIndex = 0
        Me.lblLastTorikuzushiNendoGaku2.Text = "における取崩額"
        'lblLastTorikuzushiNendoGaku1
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblLastTorikuzushiNendoGaku1.Appearance = Appearance11
        Me.lblLastTorikuzushiNendoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblLastTorikuzushiNendoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblLastTorikuzushiNendoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLastTorikuzushiNendoGaku1.JustifyFull = True
        Me.lblLastTorikuzushiNendoGaku1.Location = New System.Drawing.Point(35, 322)
        Me.lblLastTorikuzushiNendoGaku1.Name = "lblLastTorikuzushiNendoGaku1"
        Me.lblLastTorikuzushiNendoGaku1.Size = New System.Drawing.Size(207, 18)
        Me.lblLastTorikuzushiNendoGaku1.TabIndex = 0
        Me.lblLastTorikuzushiNendoGaku1.Text = "最終取崩事業年度"
        'lblHokenkinHotenGaku2
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHokenkinHotenGaku2.Appearance = Appearance12
        Me.lblHokenkinHotenGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHokenkinHotenGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHokenkinHotenGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenkinHotenGaku2.JustifyFull = True
        Me.lblHokenkinHotenGaku2.Location = New System.Drawing.Point(35, 271)
        Me.lblHokenkinHotenGaku2.Name = "lblHokenkinHotenGaku2"
        Me.lblHokenkinHotenGaku2.Size = New System.Drawing.Size(207, 18)
        Me.lblHokenkinHotenGaku2.TabIndex = 0
        Me.lblHokenkinHotenGaku2.Text = "により補填された金額"
        'lblHokenkinHotenGaku1
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHokenkinHotenGaku1.Appearance = Appearance13
        Me.lblHokenkinHotenGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHokenkinHotenGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHokenkinHotenGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenkinHotenGaku1.JustifyFull = True
        Me.lblHokenkinHotenGaku1.Location = New System.Drawing.Point(35, 253)
        Me.lblHokenkinHotenGaku1.Name = "lblHokenkinHotenGaku1"
        Me.lblHokenkinHotenGaku1.Size = New System.Drawing.Size(207, 18)
        Me.lblHokenkinHotenGaku1.TabIndex = 0
        Me.lblHokenkinHotenGaku1.Text = "同上のうち保険金等"
        'lblTorikuzushiGaku2
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTorikuzushiGaku2.Appearance = Appearance14
        Me.lblTorikuzushiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTorikuzushiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTorikuzushiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikuzushiGaku2.Location = New System.Drawing.Point(35, 211)
        Me.lblTorikuzushiGaku2.Name = "lblTorikuzushiGaku2"
        Me.lblTorikuzushiGaku2.Size = New System.Drawing.Size(207, 18)
        Me.lblTorikuzushiGaku2.TabIndex = 0
        Me.lblTorikuzushiGaku2.Text = "(20の合計額)"
        'lblTorikuzushiGaku1
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTorikuzushiGaku1.Appearance = Appearance15
        Me.lblTorikuzushiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTorikuzushiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTorikuzushiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikuzushiGaku1.JustifyFull = True
        Me.lblTorikuzushiGaku1.Location = New System.Drawing.Point(35, 193)
        Me.lblTorikuzushiGaku1.Name = "lblTorikuzushiGaku1"
        Me.lblTorikuzushiGaku1.Size = New System.Drawing.Size(207, 18)
        Me.lblTorikuzushiGaku1.TabIndex = 0
        Me.lblTorikuzushiGaku1.Text = "修繕等をした場合の取崩額"
        'lblShuzenLateKanryoNendo2
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShuzenLateKanryoNendo2.Appearance = Appearance19
        Me.lblShuzenLateKanryoNendo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenLateKanryoNendo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenLateKanryoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenLateKanryoNendo2.JustifyFull = True
        Me.lblShuzenLateKanryoNendo2.Location = New System.Drawing.Point(8, 151)
        Me.lblShuzenLateKanryoNendo2.Name = "lblShuzenLateKanryoNendo2"
        Me.lblShuzenLateKanryoNendo2.Size = New System.Drawing.Size(234, 18)
        Me.lblShuzenLateKanryoNendo2.TabIndex = 0
        Me.lblShuzenLateKanryoNendo2.Text = "修繕完了事業年度"
        'lblShuzenLateKanryoNendo1
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShuzenLateKanryoNendo1.Appearance = Appearance20
        Me.lblShuzenLateKanryoNendo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenLateKanryoNendo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenLateKanryoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenLateKanryoNendo1.JustifyFull = True
        Me.lblShuzenLateKanryoNendo1.Location = New System.Drawing.Point(8, 133)
        Me.lblShuzenLateKanryoNendo1.Name = "lblShuzenLateKanryoNendo1"
        Me.lblShuzenLateKanryoNendo1.Size = New System.Drawing.Size(234, 18)
        Me.lblShuzenLateKanryoNendo1.TabIndex = 0
        Me.lblShuzenLateKanryoNendo1.Text = "修繕等が遅れた場合の"
        'lblSaigaiAfter1YearDate
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSaigaiAfter1YearDate.Appearance = Appearance5
        Me.lblSaigaiAfter1YearDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiAfter1YearDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiAfter1YearDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiAfter1YearDate.JustifyFull = True
        Me.lblSaigaiAfter1YearDate.Location = New System.Drawing.Point(8, 83)
        Me.lblSaigaiAfter1YearDate.Name = "lblSaigaiAfter1YearDate"
        Me.lblSaigaiAfter1YearDate.Size = New System.Drawing.Size(234, 18)
        Me.lblSaigaiAfter1YearDate.TabIndex = 0
        Me.lblSaigaiAfter1YearDate.Text = "同上の日から１年を経過する日"
        'lblSaigaiDate
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSaigaiDate.Appearance = Appearance30
        Me.lblSaigaiDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiDate.JustifyFull = True
        Me.lblSaigaiDate.Location = New System.Drawing.Point(8, 23)
        Me.lblSaigaiDate.Name = "lblSaigaiDate"
        Me.lblSaigaiDate.Size = New System.Drawing.Size(234, 18)
        Me.lblSaigaiDate.TabIndex = 0
        Me.lblSaigaiDate.Text = "災害のあった日"
        'JalnorexLine27
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(440, 420)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        'JalnorexLine26
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(468, 360)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(356, 1)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        'JalnorexLine25
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(440, 300)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        'JalnorexLine24
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(440, 240)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        'JalnorexLine23
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(468, 180)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(356, 1)
        Me.JalnorexLine23.TabIndex = 0
        Me.JalnorexLine23.TabStop = False
        'JalnorexLine22
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(468, 120)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(356, 1)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        'JalnorexLine21
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(440, 65)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        'JalnorexLine11
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(468, 300)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        'JalnorexLine13
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(680, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False
        'JalnorexLine12
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(656, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        'JalnorexLine10
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(468, 65)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 175)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        'JalnorexLine9
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(440, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        'JalnorexLine8
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(412, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        'JalnorexLine7
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(272, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        'JalnorexLine6
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(248, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        'JalnorexLine5
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(28, 180)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 300)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        'JalnorexLine29
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 510)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        'JalnorexLine28
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 480)
    End Sub

End Class
