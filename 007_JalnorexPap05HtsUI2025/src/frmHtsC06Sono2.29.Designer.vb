Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

#Region "コントロール初期化メソッド"
    '''******************************************************************************
    ''' <summary>デザイナ用初期化処理</summary>
    '''******************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()

        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblD1FukakachiSogaku
        '
        Me.lblD1FukakachiSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1FukakachiSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1FukakachiSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1FukakachiSogaku.JustifyFull = True
        Me.lblD1FukakachiSogaku.Location = New System.Drawing.Point(55, 596)
        Me.lblD1FukakachiSogaku.Name = "lblD1FukakachiSogaku"
        Me.lblD1FukakachiSogaku.Size = New System.Drawing.Size(102, 26)
        Me.lblD1FukakachiSogaku.TabIndex = 3104
        Me.lblD1FukakachiSogaku.Text = "付加価値額総額"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine52.Location = New System.Drawing.Point(358, 1040)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine52.TabIndex = 3093
        Me.JalnorexLine52.TabStop = False
        '
        'lblD1ShihonWari
        '
        appearance95.TextHAlignAsString = "Center"
        appearance95.TextVAlignAsString = "Middle"
        Me.lblD1ShihonWari.Appearance = appearance95
        Me.lblD1ShihonWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShihonWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShihonWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShihonWari.Location = New System.Drawing.Point(38, 661)
        Me.lblD1ShihonWari.Name = "lblD1ShihonWari"
        Me.lblD1ShihonWari.Size = New System.Drawing.Size(12, 58)
        Me.lblD1ShihonWari.TabIndex = 3092
        Me.lblD1ShihonWari.Text = "資本割"
        '
        'lblD1FukaKachiWari
        '
        appearance96.TextHAlignAsString = "Center"
        appearance96.TextVAlignAsString = "Middle"
        Me.lblD1FukaKachiWari.Appearance = appearance96
        Me.lblD1FukaKachiWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1FukaKachiWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1FukaKachiWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD1FukaKachiWari.Location = New System.Drawing.Point(38, 597)
        Me.lblD1FukaKachiWari.Name = "lblD1FukaKachiWari"
        Me.lblD1FukaKachiWari.Size = New System.Drawing.Size(11, 56)
        Me.lblD1FukaKachiWari.TabIndex = 3091
        Me.lblD1FukaKachiWari.Text = "付加価値割"
        '
        'lblD1FukakachiGaku
        '
        appearance97.TextVAlignAsString = "Middle"
        Me.lblD1FukakachiGaku.Appearance = appearance97
        Me.lblD1FukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1FukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1FukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1FukakachiGaku.JustifyFull = True
        Me.lblD1FukakachiGaku.Location = New System.Drawing.Point(55, 628)
        Me.lblD1FukakachiGaku.Name = "lblD1FukakachiGaku"
        Me.lblD1FukakachiGaku.Size = New System.Drawing.Size(102, 26)
        Me.lblD1FukakachiGaku.TabIndex = 3085
        Me.lblD1FukakachiGaku.Text = "付加価値額"
        '
        'lblD1ShotokuwariKeigen
        '
        appearance98.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariKeigen.Appearance = appearance98
        Me.lblD1ShotokuwariKeigen.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariKeigen.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariKeigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuwariKeigen.Location = New System.Drawing.Point(56, 564)
        Me.lblD1ShotokuwariKeigen.Name = "lblD1ShotokuwariKeigen"
        Me.lblD1ShotokuwariKeigen.Size = New System.Drawing.Size(100, 26)
        Me.lblD1ShotokuwariKeigen.TabIndex = 3083
        Me.lblD1ShotokuwariKeigen.Text = "軽減税率不適用法人の金額"
        '
        'lblD1Shotokuwari1
        '
        appearance99.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari1.Appearance = appearance99
        Me.lblD1Shotokuwari1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1Shotokuwari1.Location = New System.Drawing.Point(56, 533)
        Me.lblD1Shotokuwari1.Name = "lblD1Shotokuwari1"
        Me.lblD1Shotokuwari1.Size = New System.Drawing.Size(101, 26)
        Me.lblD1Shotokuwari1.TabIndex = 3082
        Me.lblD1Shotokuwari1.Text = "計　 ＋　 ＋"
        '
        'lblD1ShotokuwariSogakuKazeiGaku
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariSogakuKazeiGaku.Appearance = appearance100
        Me.lblD1ShotokuwariSogakuKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariSogakuKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariSogakuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuwariSogakuKazeiGaku.JustifyFull = True
        Me.lblD1ShotokuwariSogakuKazeiGaku.Location = New System.Drawing.Point(55, 402)
        Me.lblD1ShotokuwariSogakuKazeiGaku.Name = "lblD1ShotokuwariSogakuKazeiGaku"
        Me.lblD1ShotokuwariSogakuKazeiGaku.Size = New System.Drawing.Size(101, 17)
        Me.lblD1ShotokuwariSogakuKazeiGaku.TabIndex = 3078
        Me.lblD1ShotokuwariSogakuKazeiGaku.Text = "所得金額総額"
        '
        'lblD1Shihon
        '
        appearance101.TextVAlignAsString = "Middle"
        Me.lblD1Shihon.Appearance = appearance101
        Me.lblD1Shihon.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shihon.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shihon.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1Shihon.JustifyFull = True
        Me.lblD1Shihon.Location = New System.Drawing.Point(55, 692)
        Me.lblD1Shihon.Name = "lblD1Shihon"
        Me.lblD1Shihon.Size = New System.Drawing.Size(101, 26)
        Me.lblD1Shihon.TabIndex = 3087
        Me.lblD1Shihon.Text = "資本金等の額"
        '
        'lbllaw72_2_1_3a
        '
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_3a.Appearance = appearance102
        Me.lbllaw72_2_1_3a.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_3a.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_3a.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lbllaw72_2_1_3a.Location = New System.Drawing.Point(6, 788)
        Me.lbllaw72_2_1_3a.Name = "lbllaw72_2_1_3a"
        Me.lbllaw72_2_1_3a.Size = New System.Drawing.Size(10, 248)
        Me.lbllaw72_2_1_3a.TabIndex = 3076
        Me.lbllaw72_2_1_3a.Text = "法第七十二条の二第一項"
        '
        'NumberLabel35
        '
        Me.NumberLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel35.IsEllipse = True
        Me.NumberLabel35.Location = New System.Drawing.Point(159, 663)
        Me.NumberLabel35.Name = "NumberLabel35"
        Me.NumberLabel35.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel35.TabIndex = 3071
        Me.NumberLabel35.TabStop = False
        Me.NumberLabel35.Text = "36"
        Me.NumberLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel34
        '
        Me.NumberLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel34.IsEllipse = True
        Me.NumberLabel34.Location = New System.Drawing.Point(159, 632)
        Me.NumberLabel34.Name = "NumberLabel34"
        Me.NumberLabel34.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel34.TabIndex = 3070
        Me.NumberLabel34.TabStop = False
        Me.NumberLabel34.Text = "35"
        Me.NumberLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel33
        '
        Me.NumberLabel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel33.IsEllipse = True
        Me.NumberLabel33.Location = New System.Drawing.Point(159, 600)
        Me.NumberLabel33.Name = "NumberLabel33"
        Me.NumberLabel33.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel33.TabIndex = 3069
        Me.NumberLabel33.TabStop = False
        Me.NumberLabel33.Text = "34"
        Me.NumberLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel32
        '
        Me.NumberLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel32.IsEllipse = True
        Me.NumberLabel32.Location = New System.Drawing.Point(159, 567)
        Me.NumberLabel32.Name = "NumberLabel32"
        Me.NumberLabel32.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel32.TabIndex = 3068
        Me.NumberLabel32.TabStop = False
        Me.NumberLabel32.Text = "33"
        Me.NumberLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel31
        '
        Me.NumberLabel31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel31.IsEllipse = True
        Me.NumberLabel31.Location = New System.Drawing.Point(159, 535)
        Me.NumberLabel31.Name = "NumberLabel31"
        Me.NumberLabel31.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel31.TabIndex = 3067
        Me.NumberLabel31.TabStop = False
        Me.NumberLabel31.Text = "32"
        Me.NumberLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel30
        '
        Me.NumberLabel30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel30.IsEllipse = True
        Me.NumberLabel30.Location = New System.Drawing.Point(159, 503)
        Me.NumberLabel30.Name = "NumberLabel30"
        Me.NumberLabel30.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel30.TabIndex = 3066
        Me.NumberLabel30.TabStop = False
        Me.NumberLabel30.Text = "31"
        Me.NumberLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel29
        '
        Me.NumberLabel29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel29.IsEllipse = True
        Me.NumberLabel29.Location = New System.Drawing.Point(159, 471)
        Me.NumberLabel29.Name = "NumberLabel29"
        Me.NumberLabel29.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel29.TabIndex = 3065
        Me.NumberLabel29.TabStop = False
        Me.NumberLabel29.Text = "30"
        Me.NumberLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel28
        '
        Me.NumberLabel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel28.IsEllipse = True
        Me.NumberLabel28.Location = New System.Drawing.Point(159, 439)
        Me.NumberLabel28.Name = "NumberLabel28"
        Me.NumberLabel28.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel28.TabIndex = 3064
        Me.NumberLabel28.TabStop = False
        Me.NumberLabel28.Text = "29"
        Me.NumberLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumberLabel27
        '
        Me.NumberLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel27.IsEllipse = True
        Me.NumberLabel27.Location = New System.Drawing.Point(159, 407)
        Me.NumberLabel27.Name = "NumberLabel27"
        Me.NumberLabel27.Size = New System.Drawing.Size(20, 20)
        Me.NumberLabel27.TabIndex = 3063
        Me.NumberLabel27.TabStop = False
        Me.NumberLabel27.Text = "28"
        Me.NumberLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 720)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine61.TabIndex = 3061
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine60.Location = New System.Drawing.Point(53, 689)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(456, 1)
        Me.JalnorexLine60.TabIndex = 3060
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine57.Location = New System.Drawing.Point(52, 625)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(774, 1)
        Me.JalnorexLine57.TabIndex = 3058
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine56.Location = New System.Drawing.Point(34, 593)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(792, 1)
        Me.JalnorexLine56.TabIndex = 3057
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine55.Location = New System.Drawing.Point(52, 561)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(774, 1)
        Me.JalnorexLine55.TabIndex = 3056
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine54.Location = New System.Drawing.Point(52, 529)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(772, 1)
        Me.JalnorexLine54.TabIndex = 3055
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine53.Location = New System.Drawing.Point(52, 497)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(774, 1)
        Me.JalnorexLine53.TabIndex = 3054
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine58.Location = New System.Drawing.Point(34, 657)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(792, 1)
        Me.JalnorexLine58.TabIndex = 3059
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine67.Location = New System.Drawing.Point(52, 817)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(773, 1)
        Me.JalnorexLine67.TabIndex = 3075
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine192
        '
        Me.JalnorexLine192.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine192.Location = New System.Drawing.Point(176, 752)
        Me.JalnorexLine192.Name = "JalnorexLine192"
        Me.JalnorexLine192.Size = New System.Drawing.Size(125, 33)
        Me.JalnorexLine192.TabIndex = 3128
        Me.JalnorexLine192.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine182.Location = New System.Drawing.Point(176, 720)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(125, 33)
        Me.JalnorexLine182.TabIndex = 3127
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine224
        '
        Me.JalnorexLine224.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine224.Location = New System.Drawing.Point(385, 1381)
        Me.JalnorexLine224.Name = "JalnorexLine224"
        Me.JalnorexLine224.Size = New System.Drawing.Size(123, 32)
        Me.JalnorexLine224.TabIndex = 3148
        Me.JalnorexLine224.TabStop = False
        '
        'JalnorexLine228
        '
        Me.JalnorexLine228.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine228.Location = New System.Drawing.Point(181, 1591)
        Me.JalnorexLine228.Name = "JalnorexLine228"
        Me.JalnorexLine228.Size = New System.Drawing.Size(120, 32)
        Me.JalnorexLine228.TabIndex = 3152
        Me.JalnorexLine228.TabStop = False
        '
        'JalnorexLine231
        '
        Me.JalnorexLine231.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine231.Location = New System.Drawing.Point(299, 1591)
        Me.JalnorexLine231.Name = "JalnorexLine231"
        Me.JalnorexLine231.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine231.TabIndex = 3154
        Me.JalnorexLine231.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine72.Location = New System.Drawing.Point(299, 975)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine72.TabIndex = 3102
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine78.Location = New System.Drawing.Point(297, 529)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(92, 32)
        Me.JalnorexLine78.TabIndex = 3156
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine98.Location = New System.Drawing.Point(297, 657)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(92, 32)
        Me.JalnorexLine98.TabIndex = 3159
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine100.Location = New System.Drawing.Point(383, 657)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(122, 33)
        Me.JalnorexLine100.TabIndex = 3110
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine144
        '
        Me.JalnorexLine144.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine144.Location = New System.Drawing.Point(297, 720)
        Me.JalnorexLine144.Name = "JalnorexLine144"
        Me.JalnorexLine144.Size = New System.Drawing.Size(91, 33)
        Me.JalnorexLine144.TabIndex = 3161
        Me.JalnorexLine144.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine102.Location = New System.Drawing.Point(383, 720)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(122, 33)
        Me.JalnorexLine102.TabIndex = 3111
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine145.Location = New System.Drawing.Point(296, 752)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(93, 33)
        Me.JalnorexLine145.TabIndex = 3162
        Me.JalnorexLine145.TabStop = False
        '
        'JalnorexLine176
        '
        Me.JalnorexLine176.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine176.Location = New System.Drawing.Point(383, 752)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(123, 33)
        Me.JalnorexLine176.TabIndex = 3122
        Me.JalnorexLine176.TabStop = False
        '
        'JalnorexLine147
        '
        Me.JalnorexLine147.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine147.Location = New System.Drawing.Point(295, 784)
        Me.JalnorexLine147.Name = "JalnorexLine147"
        Me.JalnorexLine147.Size = New System.Drawing.Size(94, 34)
        Me.JalnorexLine147.TabIndex = 3163
        Me.JalnorexLine147.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine68.Location = New System.Drawing.Point(386, 784)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(120, 33)
        Me.JalnorexLine68.TabIndex = 3100
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine133.Location = New System.Drawing.Point(297, 911)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(92, 33)
        Me.JalnorexLine133.TabIndex = 3115
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine143.Location = New System.Drawing.Point(383, 911)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(122, 33)
        Me.JalnorexLine143.TabIndex = 3116
        Me.JalnorexLine143.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine95.Location = New System.Drawing.Point(297, 593)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(92, 33)
        Me.JalnorexLine95.TabIndex = 3107
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine97.Location = New System.Drawing.Point(382, 593)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(124, 33)
        Me.JalnorexLine97.TabIndex = 3108
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine230
        '
        Me.JalnorexLine230.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine230.Location = New System.Drawing.Point(384, 1591)
        Me.JalnorexLine230.Name = "JalnorexLine230"
        Me.JalnorexLine230.Size = New System.Drawing.Size(120, 32)
        Me.JalnorexLine230.TabIndex = 3153
        Me.JalnorexLine230.TabStop = False
        '
        'JalnorexLine219
        '
        Me.JalnorexLine219.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine219.Location = New System.Drawing.Point(386, 1185)
        Me.JalnorexLine219.Name = "JalnorexLine219"
        Me.JalnorexLine219.Size = New System.Drawing.Size(120, 32)
        Me.JalnorexLine219.TabIndex = 3143
        Me.JalnorexLine219.TabStop = False
        '
        'lblD1Shotokuwari400UnderKazeiGaku1
        '
        appearance104.TextHAlignAsString = "Center"
        appearance104.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Appearance = appearance104
        Me.lblD1Shotokuwari400UnderKazeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari400UnderKazeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblD1Shotokuwari400UnderKazeiGaku1.JustifyFull = True
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Location = New System.Drawing.Point(56, 434)
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Name = "lblD1Shotokuwari400UnderKazeiGaku1"
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Size = New System.Drawing.Size(102, 16)
        Me.lblD1Shotokuwari400UnderKazeiGaku1.TabIndex = 3079
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Text = "年400万円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblD1ShihonSogaku
        '
        appearance105.TextVAlignAsString = "Middle"
        Me.lblD1ShihonSogaku.Appearance = appearance105
        Me.lblD1ShihonSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShihonSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShihonSogaku.JustifyFull = True
        Me.lblD1ShihonSogaku.Location = New System.Drawing.Point(55, 660)
        Me.lblD1ShihonSogaku.Name = "lblD1ShihonSogaku"
        Me.lblD1ShihonSogaku.Size = New System.Drawing.Size(101, 26)
        Me.lblD1ShihonSogaku.TabIndex = 3086
        Me.lblD1ShihonSogaku.Text = "資本金等の額総額"
        '
        'lblD1Shotokuwari400UnderKazeiGaku2
        '
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Appearance = appearance106
        Me.lblD1Shotokuwari400UnderKazeiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari400UnderKazeiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblD1Shotokuwari400UnderKazeiGaku2.JustifyFull = True
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Location = New System.Drawing.Point(56, 446)
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Name = "lblD1Shotokuwari400UnderKazeiGaku2"
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Size = New System.Drawing.Size(45, 20)
        Me.lblD1Shotokuwari400UnderKazeiGaku2.TabIndex = 3166
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Text = "の金額"
        '
        'lbllaw72_2_1_2c
        '
        appearance107.TextHAlignAsString = "Center"
        appearance107.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_2c.Appearance = appearance107
        Me.lbllaw72_2_1_2c.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_2c.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_2c.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.7!)
        Me.lbllaw72_2_1_2c.Location = New System.Drawing.Point(23, 720)
        Me.lbllaw72_2_1_2c.Name = "lbllaw72_2_1_2c"
        Me.lbllaw72_2_1_2c.Size = New System.Drawing.Size(10, 54)
        Me.lbllaw72_2_1_2c.TabIndex = 3073
        Me.lbllaw72_2_1_2c.Text = "に掲げる事業"
        '
        'lbllaw72_2_1_2b
        '
        appearance108.TextHAlignAsString = "Center"
        appearance108.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_2b.Appearance = appearance108
        Me.lbllaw72_2_1_2b.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_2b.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_2b.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.7!)
        Me.lbllaw72_2_1_2b.Location = New System.Drawing.Point(14, 716)
        Me.lbllaw72_2_1_2b.Name = "lbllaw72_2_1_2b"
        Me.lbllaw72_2_1_2b.Size = New System.Drawing.Size(10, 61)
        Me.lbllaw72_2_1_2b.TabIndex = 3074
        Me.lbllaw72_2_1_2b.Text = "第一項第二号"
        '
        'lbllaw72_2_1_2a
        '
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_2a.Appearance = appearance109
        Me.lbllaw72_2_1_2a.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_2a.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_2a.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.7!)
        Me.lbllaw72_2_1_2a.Location = New System.Drawing.Point(4, 723)
        Me.lbllaw72_2_1_2a.Name = "lbllaw72_2_1_2a"
        Me.lbllaw72_2_1_2a.Size = New System.Drawing.Size(10, 61)
        Me.lbllaw72_2_1_2a.TabIndex = 3072
        Me.lbllaw72_2_1_2a.Text = "法第七十二条の二"
        '
        'lblD1Shotokuwari800Under
        '
        appearance110.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari800Under.Appearance = appearance110
        Me.lblD1Shotokuwari800Under.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari800Under.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari800Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD1Shotokuwari800Under.Location = New System.Drawing.Point(56, 468)
        Me.lblD1Shotokuwari800Under.Name = "lblD1Shotokuwari800Under"
        Me.lblD1Shotokuwari800Under.Size = New System.Drawing.Size(102, 26)
        Me.lblD1Shotokuwari800Under.TabIndex = 3080
        Me.lblD1Shotokuwari800Under.Text = "年400万円を超え年800万円以下の金額"
        '
        'lblD1Shotokuwari800Over2
        '
        appearance103.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari800Over2.Appearance = appearance103
        Me.lblD1Shotokuwari800Over2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari800Over2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari800Over2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblD1Shotokuwari800Over2.Location = New System.Drawing.Point(55, 508)
        Me.lblD1Shotokuwari800Over2.Name = "lblD1Shotokuwari800Over2"
        Me.lblD1Shotokuwari800Over2.Size = New System.Drawing.Size(69, 22)
        Me.lblD1Shotokuwari800Over2.TabIndex = 3167
        Me.lblD1Shotokuwari800Over2.Text = "超える金額"
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine111.Location = New System.Drawing.Point(295, 849)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(94, 33)
        Me.JalnorexLine111.TabIndex = 3113
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine112.Location = New System.Drawing.Point(386, 849)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine112.TabIndex = 3114
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine202
        '
        Me.JalnorexLine202.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine202.Location = New System.Drawing.Point(250, 1784)
        Me.JalnorexLine202.Name = "JalnorexLine202"
        Me.JalnorexLine202.Size = New System.Drawing.Size(259, 33)
        Me.JalnorexLine202.TabIndex = 3199
        Me.JalnorexLine202.TabStop = False
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShozichiTeisei.ExecuteEnterClick = False
        Me.btnShozichiTeisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShozichiTeisei.Location = New System.Drawing.Point(3, 201)
        Me.btnShozichiTeisei.MoveShiftEnter = True

    End Sub

#End Region

End Class
