Partial Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.TabIndex = 0
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine38.Location = New System.Drawing.Point(411, 164)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine38.TabIndex = 0
        Me.JalnorexLine38.TabStop = False
        '
        'lblSubTitle1_2
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblSubTitle1_2.Appearance = Appearance22
        Me.lblSubTitle1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1_2.Location = New System.Drawing.Point(0, 226)
        Me.lblSubTitle1_2.Name = "lblSubTitle1_2"
        Me.lblSubTitle1_2.Size = New System.Drawing.Size(30, 386)
        Me.lblSubTitle1_2.TabIndex = 2424
        Me.lblSubTitle1_2.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblTokiDofukenKojoGendogaku1x2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Top"
        Me.lblTokiDofukenKojoGendogaku1x2.Appearance = Appearance21
        Me.lblTokiDofukenKojoGendogaku1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiDofukenKojoGendogaku1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiDofukenKojoGendogaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiDofukenKojoGendogaku1x2.JustifyPaddingLeft = 1
        Me.lblTokiDofukenKojoGendogaku1x2.JustifyPaddingRight = 1
        Me.lblTokiDofukenKojoGendogaku1x2.Location = New System.Drawing.Point(31, 356)
        Me.lblTokiDofukenKojoGendogaku1x2.Name = "lblTokiDofukenKojoGendogaku1x2"
        Me.lblTokiDofukenKojoGendogaku1x2.Size = New System.Drawing.Size(256, 21)
        Me.lblTokiDofukenKojoGendogaku1x2.TabIndex = 2423
        Me.lblTokiDofukenKojoGendogaku1x2.Text = "(別表1の③)"
        '
        'lblKobanRo1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKobanRo1.Appearance = Appearance6
        Me.lblKobanRo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanRo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanRo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanRo1.JustifyFull = True
        Me.lblKobanRo1.Location = New System.Drawing.Point(288, 303)
        Me.lblKobanRo1.Name = "lblKobanRo1"
        Me.lblKobanRo1.Size = New System.Drawing.Size(22, 30)
        Me.lblKobanRo1.TabIndex = 2420
        Me.lblKobanRo1.Text = "(ロ)"
        '
        'lblKobanI1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKobanI1.Appearance = Appearance4
        Me.lblKobanI1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanI1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanI1.JustifyFull = True
        Me.lblKobanI1.Location = New System.Drawing.Point(288, 271)
        Me.lblKobanI1.Name = "lblKobanI1"
        Me.lblKobanI1.Size = New System.Drawing.Size(22, 30)
        Me.lblKobanI1.TabIndex = 2419
        Me.lblKobanI1.Text = "(イ)"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine23.Location = New System.Drawing.Point(287, 301)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine23.TabIndex = 2418
        Me.JalnorexLine23.TabStop = False
        '
        'lblTokiChokaForeignZei1x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblTokiChokaForeignZei1x1.Appearance = Appearance3
        Me.lblTokiChokaForeignZei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiChokaForeignZei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiChokaForeignZei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiChokaForeignZei1x1.JustifyFull = True
        Me.lblTokiChokaForeignZei1x1.JustifyPaddingLeft = 10
        Me.lblTokiChokaForeignZei1x1.JustifyPaddingRight = 10
        Me.lblTokiChokaForeignZei1x1.Location = New System.Drawing.Point(31, 271)
        Me.lblTokiChokaForeignZei1x1.Name = "lblTokiChokaForeignZei1x1"
        Me.lblTokiChokaForeignZei1x1.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiChokaForeignZei1x1.TabIndex = 2413
        Me.lblTokiChokaForeignZei1x1.Text = "外国税額のうち④の額を超える額"
        '
        'lblTokiChokaForeignZei1x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokiChokaForeignZei1x2.Appearance = Appearance1
        Me.lblTokiChokaForeignZei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiChokaForeignZei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiChokaForeignZei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiChokaForeignZei1x2.JustifyFull = True
        Me.lblTokiChokaForeignZei1x2.JustifyPaddingLeft = 10
        Me.lblTokiChokaForeignZei1x2.JustifyPaddingRight = 10
        Me.lblTokiChokaForeignZei1x2.Location = New System.Drawing.Point(31, 292)
        Me.lblTokiChokaForeignZei1x2.Name = "lblTokiChokaForeignZei1x2"
        Me.lblTokiChokaForeignZei1x2.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiChokaForeignZei1x2.TabIndex = 2414
        Me.lblTokiChokaForeignZei1x2.Text = "は上段に、④と⑥の合計額を超え"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine19.Location = New System.Drawing.Point(30, 180)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine19.TabIndex = 2407
        Me.JalnorexLine19.TabStop = False
        '
        'lblYen1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance7
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(392, 92)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(17, 14)
        Me.lblYen1.TabIndex = 2403
        Me.lblYen1.Text = "円"
        '
        'lblKojoTaishoTokiKojoForeignZei1x1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblKojoTaishoTokiKojoForeignZei1x1.Appearance = Appearance8
        Me.lblKojoTaishoTokiKojoForeignZei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTaishoTokiKojoForeignZei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTaishoTokiKojoForeignZei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTokiKojoForeignZei1x1.JustifyFull = True
        Me.lblKojoTaishoTokiKojoForeignZei1x1.JustifyPaddingLeft = 10
        Me.lblKojoTaishoTokiKojoForeignZei1x1.JustifyPaddingRight = 10
        Me.lblKojoTaishoTokiKojoForeignZei1x1.Location = New System.Drawing.Point(31, 90)
        Me.lblKojoTaishoTokiKojoForeignZei1x1.Name = "lblKojoTaishoTokiKojoForeignZei1x1"
        Me.lblKojoTaishoTokiKojoForeignZei1x1.Size = New System.Drawing.Size(256, 21)
        Me.lblKojoTaishoTokiKojoForeignZei1x1.TabIndex = 2395
        Me.lblKojoTaishoTokiKojoForeignZei1x1.Text = "当期の控除対象外国税額"
        '
        'lblKomoku1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblKomoku1.Appearance = Appearance9
        Me.lblKomoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku1.Location = New System.Drawing.Point(270, 90)
        Me.lblKomoku1.Name = "lblKomoku1"
        Me.lblKomoku1.Size = New System.Drawing.Size(17, 45)
        Me.lblKomoku1.TabIndex = 0
        Me.lblKomoku1.Text = "①"
        '
        'lblSubTitle1_1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSubTitle1_1.Appearance = Appearance10
        Me.lblSubTitle1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1_1.Location = New System.Drawing.Point(0, 90)
        Me.lblSubTitle1_1.Name = "lblSubTitle1_1"
        Me.lblSubTitle1_1.Size = New System.Drawing.Size(30, 135)
        Me.lblSubTitle1_1.TabIndex = 2393
        Me.lblSubTitle1_1.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "象" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine15.Location = New System.Drawing.Point(527, 124)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(199, 1)
        Me.JalnorexLine15.TabIndex = 2392
        Me.JalnorexLine15.TabStop = False
        '
        'lblYen3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance20
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(707, 87)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(17, 14)
        Me.lblYen3.TabIndex = 2391
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance18
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(609, 87)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(17, 14)
        Me.lblYen2.TabIndex = 2390
        Me.lblYen2.Text = "円"
        '
        'lblYokukiKurikoshigaku1x1
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblYokukiKurikoshigaku1x1.Appearance = Appearance19
        Me.lblYokukiKurikoshigaku1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshigaku1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshigaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshigaku1x1.JustifyFull = True
        Me.lblYokukiKurikoshigaku1x1.JustifyPaddingLeft = 10
        Me.lblYokukiKurikoshigaku1x1.JustifyPaddingRight = 10
        Me.lblYokukiKurikoshigaku1x1.Location = New System.Drawing.Point(727, 32)
        Me.lblYokukiKurikoshigaku1x1.Name = "lblYokukiKurikoshigaku1x1"
        Me.lblYokukiKurikoshigaku1x1.Size = New System.Drawing.Size(97, 25)
        Me.lblYokukiKurikoshigaku1x1.TabIndex = 2387
        Me.lblYokukiKurikoshigaku1x1.Text = "翌期繰越額"
        '
        'lblKomoku16
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblKomoku16.Appearance = Appearance16
        Me.lblKomoku16.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku16.Location = New System.Drawing.Point(806, 32)
        Me.lblKomoku16.Name = "lblKomoku16"
        Me.lblKomoku16.Size = New System.Drawing.Size(17, 52)
        Me.lblKomoku16.TabIndex = 0
        Me.lblKomoku16.Text = "⑱"
        '
        'lblTokiKojogaku1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblTokiKojogaku1.Appearance = Appearance17
        Me.lblTokiKojogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojogaku1.JustifyPaddingLeft = 10
        Me.lblTokiKojogaku1.JustifyPaddingRight = 10
        Me.lblTokiKojogaku1.Location = New System.Drawing.Point(628, 32)
        Me.lblTokiKojogaku1.Name = "lblTokiKojogaku1"
        Me.lblTokiKojogaku1.Size = New System.Drawing.Size(97, 25)
        Me.lblTokiKojogaku1.TabIndex = 2385
        Me.lblTokiKojogaku1.Text = "当期控除額"
        '
        'lblKomoku15
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblKomoku15.Appearance = Appearance14
        Me.lblKomoku15.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku15.Location = New System.Drawing.Point(708, 32)
        Me.lblKomoku15.Name = "lblKomoku15"
        Me.lblKomoku15.Size = New System.Drawing.Size(17, 52)
        Me.lblKomoku15.TabIndex = 0
        Me.lblKomoku15.Text = "⑰"
        '
        'lblKomoku14
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblKomoku14.Appearance = Appearance15
        Me.lblKomoku14.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku14.Location = New System.Drawing.Point(608, 32)
        Me.lblKomoku14.Name = "lblKomoku14"
        Me.lblKomoku14.Size = New System.Drawing.Size(17, 52)
        Me.lblKomoku14.TabIndex = 0
        Me.lblKomoku14.Text = "⑯"
        '
        'lblKojoMisaiGaikokuzei1x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblKojoMisaiGaikokuzei1x2.Appearance = Appearance2
        Me.lblKojoMisaiGaikokuzei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoMisaiGaikokuzei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiGaikokuzei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiGaikokuzei1x2.JustifyFull = True
        Me.lblKojoMisaiGaikokuzei1x2.JustifyPaddingLeft = 10
        Me.lblKojoMisaiGaikokuzei1x2.JustifyPaddingRight = 20
        Me.lblKojoMisaiGaikokuzei1x2.Location = New System.Drawing.Point(528, 59)
        Me.lblKojoMisaiGaikokuzei1x2.Name = "lblKojoMisaiGaikokuzei1x2"
        Me.lblKojoMisaiGaikokuzei1x2.Size = New System.Drawing.Size(97, 25)
        Me.lblKojoMisaiGaikokuzei1x2.TabIndex = 2383
        Me.lblKojoMisaiGaikokuzei1x2.Text = "外国税額"
        '
        'lblKojoMisaiGaikokuzei1x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblKojoMisaiGaikokuzei1x1.Appearance = Appearance5
        Me.lblKojoMisaiGaikokuzei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoMisaiGaikokuzei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiGaikokuzei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiGaikokuzei1x1.JustifyFull = True
        Me.lblKojoMisaiGaikokuzei1x1.JustifyPaddingLeft = 10
        Me.lblKojoMisaiGaikokuzei1x1.JustifyPaddingRight = 20
        Me.lblKojoMisaiGaikokuzei1x1.Location = New System.Drawing.Point(528, 32)
        Me.lblKojoMisaiGaikokuzei1x1.Name = "lblKojoMisaiGaikokuzei1x1"
        Me.lblKojoMisaiGaikokuzei1x1.Size = New System.Drawing.Size(97, 25)
        Me.lblKojoMisaiGaikokuzei1x1.TabIndex = 2382
        Me.lblKojoMisaiGaikokuzei1x1.Text = "控除未済"
        '
        'txtJigyoNendoFrom4
        '
        Me.txtJigyoNendoFrom4.ButtonWidth = 11
        Me.txtJigyoNendoFrom4.CmbEraWidth = 22
        Me.txtJigyoNendoFrom4.CmbNumWidth = 21
        Me.txtJigyoNendoFrom4.Day = 0
        Me.txtJigyoNendoFrom4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Era = "令和"
        Me.txtJigyoNendoFrom4.EraNumber = 5
        Me.txtJigyoNendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.EraSetting = True
        Me.txtJigyoNendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom4.Location = New System.Drawing.Point(413, 335)
        Me.txtJigyoNendoFrom4.Month = 0
        Me.txtJigyoNendoFrom4.Name = "txtJigyoNendoFrom4"
        Me.txtJigyoNendoFrom4.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoFrom4.TabIndex = 45
        Me.txtJigyoNendoFrom4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Year = 0
        '
        'lblJigyoNendoFrom1x2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Top"
        Me.lblJigyoNendoFrom1x2.Appearance = Appearance12
        Me.lblJigyoNendoFrom1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoNendoFrom1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendoFrom1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoFrom1x2.JustifyFull = True
        Me.lblJigyoNendoFrom1x2.JustifyPaddingLeft = 15
        Me.lblJigyoNendoFrom1x2.JustifyPaddingRight = 15
        Me.lblJigyoNendoFrom1x2.Location = New System.Drawing.Point(412, 59)
        Me.lblJigyoNendoFrom1x2.Name = "lblJigyoNendoFrom1x2"
        Me.lblJigyoNendoFrom1x2.Size = New System.Drawing.Size(115, 25)
        Me.lblJigyoNendoFrom1x2.TabIndex = 2381
        Me.lblJigyoNendoFrom1x2.Text = "連結事業年度"
        '
        'txtJigyoNendoFrom3
        '
        Me.txtJigyoNendoFrom3.ButtonWidth = 11
        Me.txtJigyoNendoFrom3.CmbEraWidth = 22
        Me.txtJigyoNendoFrom3.CmbNumWidth = 21
        Me.txtJigyoNendoFrom3.Day = 0
        Me.txtJigyoNendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Era = "令和"
        Me.txtJigyoNendoFrom3.EraNumber = 5
        Me.txtJigyoNendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.EraSetting = True
        Me.txtJigyoNendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom3.Location = New System.Drawing.Point(413, 255)
        Me.txtJigyoNendoFrom3.Month = 0
        Me.txtJigyoNendoFrom3.Name = "txtJigyoNendoFrom3"
        Me.txtJigyoNendoFrom3.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoFrom3.TabIndex = 37
        Me.txtJigyoNendoFrom3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Year = 0
        '
        'lblJigyoNendoFrom1x1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblJigyoNendoFrom1x1.Appearance = Appearance13
        Me.lblJigyoNendoFrom1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoNendoFrom1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendoFrom1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoFrom1x1.JustifyFull = True
        Me.lblJigyoNendoFrom1x1.JustifyPaddingLeft = 15
        Me.lblJigyoNendoFrom1x1.JustifyPaddingRight = 15
        Me.lblJigyoNendoFrom1x1.Location = New System.Drawing.Point(412, 32)
        Me.lblJigyoNendoFrom1x1.Name = "lblJigyoNendoFrom1x1"
        Me.lblJigyoNendoFrom1x1.Size = New System.Drawing.Size(115, 25)
        Me.lblJigyoNendoFrom1x1.TabIndex = 2380
        Me.lblJigyoNendoFrom1x1.Text = "事業年度又は"
        '
        'txtJigyoNendoFrom2
        '
        Me.txtJigyoNendoFrom2.ButtonWidth = 11
        Me.txtJigyoNendoFrom2.CmbEraWidth = 22
        Me.txtJigyoNendoFrom2.CmbNumWidth = 21
        Me.txtJigyoNendoFrom2.Day = 0
        Me.txtJigyoNendoFrom2.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.Era = "令和"
        Me.txtJigyoNendoFrom2.EraNumber = 5
        Me.txtJigyoNendoFrom2.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.EraSetting = True
        Me.txtJigyoNendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom2.Location = New System.Drawing.Point(413, 175)
        Me.txtJigyoNendoFrom2.Month = 0
        Me.txtJigyoNendoFrom2.Name = "txtJigyoNendoFrom2"
        Me.txtJigyoNendoFrom2.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoFrom2.TabIndex = 29
        Me.txtJigyoNendoFrom2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.Year = 0
        '
        'txtJigyoNendoFrom1
        '
        Me.txtJigyoNendoFrom1.ButtonWidth = 11
        Me.txtJigyoNendoFrom1.CmbEraWidth = 22
        Me.txtJigyoNendoFrom1.CmbNumWidth = 21
        Me.txtJigyoNendoFrom1.Day = 0
        Me.txtJigyoNendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Era = "令和"
        Me.txtJigyoNendoFrom1.EraNumber = 5
        Me.txtJigyoNendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.EraSetting = True
        Me.txtJigyoNendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom1.Location = New System.Drawing.Point(413, 94)
        Me.txtJigyoNendoFrom1.Month = 0
        Me.txtJigyoNendoFrom1.Name = "txtJigyoNendoFrom1"
        Me.txtJigyoNendoFrom1.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoFrom1.TabIndex = 23
        Me.txtJigyoNendoFrom1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Year = 0
        '
        'txtDofukenKojoMisaiGaikokuzei1
        '
        Me.txtDofukenKojoMisaiGaikokuzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKojoMisaiGaikokuzei1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenKojoMisaiGaikokuzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKojoMisaiGaikokuzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKojoMisaiGaikokuzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKojoMisaiGaikokuzei1.Location = New System.Drawing.Point(529, 101)
        Me.txtDofukenKojoMisaiGaikokuzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKojoMisaiGaikokuzei1.Name = "txtDofukenKojoMisaiGaikokuzei1"
        Me.txtDofukenKojoMisaiGaikokuzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMEClose, GrapeCity.Win.Input.KeyActions.IMEClose, GrapeCity.Win.Input.KeyActions.IMEClose, GrapeCity.Win.Input.KeyActions.IMEClose, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKojoMisaiGaikokuzei1.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenKojoMisaiGaikokuzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei1.TabIndex = 25
        Me.txtDofukenKojoMisaiGaikokuzei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenKojoMisaiGaikokuzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenKojoMisaiGaikokuzei1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine14.Location = New System.Drawing.Point(726, 31)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 902)
        Me.JalnorexLine14.TabIndex = 2379
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine13.Location = New System.Drawing.Point(626, 31)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 902)
        Me.JalnorexLine13.TabIndex = 2378
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine12.Location = New System.Drawing.Point(527, 31)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 902)
        Me.JalnorexLine12.TabIndex = 2377
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine11.Location = New System.Drawing.Point(411, 84)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'lblSubTitle2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSubTitle2.Appearance = Appearance11
        Me.lblSubTitle2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSubTitle2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.JustifyFull = True
        Me.lblSubTitle2.JustifyPaddingLeft = 30
        Me.lblSubTitle2.JustifyPaddingRight = 30
        Me.lblSubTitle2.Location = New System.Drawing.Point(412, 2)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(410, 29)
        Me.lblSubTitle2.TabIndex = 2373
        Me.lblSubTitle2.Text = "前3年以内の控除未済外国税額の明細"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine9.Location = New System.Drawing.Point(411, 31)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'lblSeireiShichosonTekiyoUmu
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblSeireiShichosonTekiyoUmu.Appearance = Appearance23
        Me.lblSeireiShichosonTekiyoUmu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSeireiShichosonTekiyoUmu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSeireiShichosonTekiyoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireiShichosonTekiyoUmu.JustifyFull = True
        Me.lblSeireiShichosonTekiyoUmu.JustifyPaddingLeft = 10
        Me.lblSeireiShichosonTekiyoUmu.JustifyPaddingRight = 5
        Me.lblSeireiShichosonTekiyoUmu.Location = New System.Drawing.Point(0, 32)
        Me.lblSeireiShichosonTekiyoUmu.Name = "lblSeireiShichosonTekiyoUmu"
        Me.lblSeireiShichosonTekiyoUmu.Size = New System.Drawing.Size(316, 28)
        Me.lblSeireiShichosonTekiyoUmu.TabIndex = 2369
        Me.lblSeireiShichosonTekiyoUmu.Text = "政令第48条の13第5項ただし書の規定の適用の有無"
        '
        'lblSeireiDofukenTekiyoUmu
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblSeireiDofukenTekiyoUmu.Appearance = Appearance29
        Me.lblSeireiDofukenTekiyoUmu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSeireiDofukenTekiyoUmu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSeireiDofukenTekiyoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireiDofukenTekiyoUmu.JustifyFull = True
        Me.lblSeireiDofukenTekiyoUmu.JustifyPaddingLeft = 10
        Me.lblSeireiDofukenTekiyoUmu.JustifyPaddingRight = 10
        Me.lblSeireiDofukenTekiyoUmu.Location = New System.Drawing.Point(0, 2)
        Me.lblSeireiDofukenTekiyoUmu.Name = "lblSeireiDofukenTekiyoUmu"
        Me.lblSeireiDofukenTekiyoUmu.Size = New System.Drawing.Size(316, 29)
        Me.lblSeireiDofukenTekiyoUmu.TabIndex = 2368
        Me.lblSeireiDofukenTekiyoUmu.Text = "政令第9条の7第4項ただし書の規定の適用の有無"
        '
        'lnSummayMiddole2
        '
        Me.lnSummayMiddole2.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.lnSummayMiddole2.Location = New System.Drawing.Point(411, 0)
        Me.lnSummayMiddole2.Name = "lnSummayMiddole2"
        Me.lnSummayMiddole2.Size = New System.Drawing.Size(1, 933)
        Me.lnSummayMiddole2.TabIndex = 0
        Me.lnSummayMiddole2.TabStop = False
        '
        'lnSummayMiddole1
        '
        Me.lnSummayMiddole1.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.lnSummayMiddole1.Location = New System.Drawing.Point(409, 0)
        Me.lnSummayMiddole1.Name = "lnSummayMiddole1"
        Me.lnSummayMiddole1.Size = New System.Drawing.Size(1, 933)
        Me.lnSummayMiddole1.TabIndex = 0
        Me.lnSummayMiddole1.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 60)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine7.TabIndex = 2370
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine8.Location = New System.Drawing.Point(316, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 61)
        Me.JalnorexLine8.TabIndex = 2371
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 89)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine10.TabIndex = 2375
        Me.JalnorexLine10.TabStop = False
    End Sub

End Class
