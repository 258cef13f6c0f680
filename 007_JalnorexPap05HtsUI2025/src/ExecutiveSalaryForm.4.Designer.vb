Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

    '''<summary>
    ''' デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        '
        'lblTekikakuNenkinRyuhoIkanGaku1
        '
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance68.TextVAlignAsString = "Bottom"
        Me.lblTekikakuNenkinRyuhoIkanGaku1.Appearance = Appearance68
        Me.lblTekikakuNenkinRyuhoIkanGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuNenkinRyuhoIkanGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuNenkinRyuhoIkanGaku1.Location = New System.Drawing.Point(397, 871)
        Me.lblTekikakuNenkinRyuhoIkanGaku1.Name = "lblTekikakuNenkinRyuhoIkanGaku1"
        Me.lblTekikakuNenkinRyuhoIkanGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblTekikakuNenkinRyuhoIkanGaku1.TabIndex = 882
        Me.lblTekikakuNenkinRyuhoIkanGaku1.Text = "適格年金の要留保額移管の場合に"
        '
        'lblTekikakuNenkinRyuhoIkanGaku2
        '
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance69.TextVAlignAsString = "Top"
        Me.lblTekikakuNenkinRyuhoIkanGaku2.Appearance = Appearance69
        Me.lblTekikakuNenkinRyuhoIkanGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuNenkinRyuhoIkanGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuNenkinRyuhoIkanGaku2.Location = New System.Drawing.Point(397, 899)
        Me.lblTekikakuNenkinRyuhoIkanGaku2.Name = "lblTekikakuNenkinRyuhoIkanGaku2"
        Me.lblTekikakuNenkinRyuhoIkanGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblTekikakuNenkinRyuhoIkanGaku2.TabIndex = 883
        Me.lblTekikakuNenkinRyuhoIkanGaku2.Text = "おける資産価額相当額"
        '
        'lblKigyoNenkinKobetsuHaraiGaku1
        '
        Dim Appearance707 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance707.TextVAlignAsString = "Bottom"
        Me.lblKigyoNenkinKobetsuHaraiGaku1.Appearance = Appearance707
        Me.lblKigyoNenkinKobetsuHaraiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinKobetsuHaraiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinKobetsuHaraiGaku1.Location = New System.Drawing.Point(397, 921)
        Me.lblKigyoNenkinKobetsuHaraiGaku1.Name = "lblKigyoNenkinKobetsuHaraiGaku1"
        Me.lblKigyoNenkinKobetsuHaraiGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblKigyoNenkinKobetsuHaraiGaku1.TabIndex = 884
        Me.lblKigyoNenkinKobetsuHaraiGaku1.Text = "適格年金返還金額のうち企業型年金の"
        '
        'lblKigyoNenkinKobetsuHaraiGaku2
        '
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance70.TextVAlignAsString = "Top"
        Me.lblKigyoNenkinKobetsuHaraiGaku2.Appearance = Appearance70
        Me.lblKigyoNenkinKobetsuHaraiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinKobetsuHaraiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinKobetsuHaraiGaku2.Location = New System.Drawing.Point(397, 949)
        Me.lblKigyoNenkinKobetsuHaraiGaku2.Name = "lblKigyoNenkinKobetsuHaraiGaku2"
        Me.lblKigyoNenkinKobetsuHaraiGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblKigyoNenkinKobetsuHaraiGaku2.TabIndex = 885
        Me.lblKigyoNenkinKobetsuHaraiGaku2.Text = "個人別管理資産への事業主払込相当額"
        '
        'lblKigyoNenkinKakoSaimuHaraiGaku2
        '
        Dim Appearance718 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance718.TextVAlignAsString = "Top"
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.Appearance = Appearance718
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.Location = New System.Drawing.Point(397, 999)
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.Name = "lblKigyoNenkinKakoSaimuHaraiGaku2"
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.TabIndex = 887
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2.Text = "勤務債務等に充てる事業主払込相当額"
        '
        'lblKoseiKikinHaraiGakuNo
        '
        Dim Appearance720 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance720.TextHAlignAsString = "Center"
        Appearance720.TextVAlignAsString = "Middle"
        Me.lblKoseiKikinHaraiGakuNo.Appearance = Appearance720
        Me.lblKoseiKikinHaraiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinHaraiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinHaraiGakuNo.JustifyFull = True
        Me.lblKoseiKikinHaraiGakuNo.Location = New System.Drawing.Point(636, 671)
        Me.lblKoseiKikinHaraiGakuNo.Name = "lblKoseiKikinHaraiGakuNo"
        Me.lblKoseiKikinHaraiGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKoseiKikinHaraiGakuNo.TabIndex = 888
        Me.lblKoseiKikinHaraiGakuNo.Text = "１１"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RollDown
        Me.JalnorexLine39.Location = New System.Drawing.Point(659, 1170)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, LineHeight)
        Me.JalnorexLine39.TabIndex = 889
        Me.JalnorexLine39.TabStop = False
        '
        'lblHaraiTotal
        '
        Me.lblHaraiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaraiTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaraiTotal.Location = New System.Drawing.Point(408, 1038)
        Me.lblHaraiTotal.Name = "lblHaraiTotal"
        Me.lblHaraiTotal.Size = New System.Drawing.Size(216, 16)
        Me.lblHaraiTotal.TabIndex = 890
        Me.lblHaraiTotal.Text = "小計　11+12+13+14+15+16+17"
        '
        'lblSashihikiTotal
        '
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance71.TextHAlignAsString = "Center"
        Me.lblSashihikiTotal.Appearance = Appearance71
        Me.lblSashihikiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTotal.Location = New System.Drawing.Point(425, 1188)
        Me.lblSashihikiTotal.Name = "lblSashihikiTotal"
        Me.lblSashihikiTotal.Size = New System.Drawing.Size(184, 16)
        Me.lblSashihikiTotal.TabIndex = 891
        Me.lblSashihikiTotal.Text = "計　（④－⑤）"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 1270)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RollDown
        Me.JalnorexLine41.Location = New System.Drawing.Point(20, 1020)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 100)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        '
        'lblRodoHakenKingakuKeisan
        '
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblRodoHakenKingakuKeisan.Appearance = Appearance72
        Me.lblRodoHakenKingakuKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenKingakuKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenKingakuKeisan.JustifyFull = True
        Me.lblRodoHakenKingakuKeisan.Location = New System.Drawing.Point(192, 1240)
        Me.lblRodoHakenKingakuKeisan.Name = "lblRodoHakenKingakuKeisan"
        Me.lblRodoHakenKingakuKeisan.Size = New System.Drawing.Size(472, 16)
        Me.lblRodoHakenKingakuKeisan.TabIndex = 894
        Me.lblRodoHakenKingakuKeisan.Text = "労働者派遣等に係る金額の計算"
        '
        'lblKinroKyufuShintakuGaku2
        '
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance73.TextVAlignAsString = "Top"
        Me.lblKinroKyufuShintakuGaku2.Appearance = Appearance73
        Me.lblKinroKyufuShintakuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKinroKyufuShintakuGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinroKyufuShintakuGaku2.Location = New System.Drawing.Point(6, 899)
        Me.lblKinroKyufuShintakuGaku2.Name = "lblKinroKyufuShintakuGaku2"
        Me.lblKinroKyufuShintakuGaku2.Size = New System.Drawing.Size(220, 21)
        Me.lblKinroKyufuShintakuGaku2.TabIndex = 895
        Me.lblKinroKyufuShintakuGaku2.Text = "信託金等"
        '
        'lblKinroKikinShintakuGaku2
        '
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance74.TextVAlignAsString = "Top"
        Me.lblKinroKikinShintakuGaku2.Appearance = Appearance74
        Me.lblKinroKikinShintakuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKinroKikinShintakuGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinroKikinShintakuGaku2.Location = New System.Drawing.Point(6, 949)
        Me.lblKinroKikinShintakuGaku2.Name = "lblKinroKikinShintakuGaku2"
        Me.lblKinroKikinShintakuGaku2.Size = New System.Drawing.Size(220, 21)
        Me.lblKinroKikinShintakuGaku2.TabIndex = 896
        Me.lblKinroKikinShintakuGaku2.Text = "信託金等"
        '
        'lblKoseiKikinFutanGaku1
        '
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance75.TextVAlignAsString = "Bottom"
        Me.lblKoseiKikinFutanGaku1.Appearance = Appearance75
        Me.lblKoseiKikinFutanGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinFutanGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinFutanGaku1.Location = New System.Drawing.Point(6, 971)
        Me.lblKoseiKikinFutanGaku1.Name = "lblKoseiKikinFutanGaku1"
        Me.lblKoseiKikinFutanGaku1.Size = New System.Drawing.Size(220, 22)
        Me.lblKoseiKikinFutanGaku1.TabIndex = 897
        Me.lblKoseiKikinFutanGaku1.Text = "厚生年金基金の事業主負担の掛金"
        '
        'lblKoseiKikinFutanGaku2
        '
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance76.TextVAlignAsString = "Top"
        Me.lblKoseiKikinFutanGaku2.Appearance = Appearance76
        Me.lblKoseiKikinFutanGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinFutanGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinFutanGaku2.Location = New System.Drawing.Point(6, 999)
        Me.lblKoseiKikinFutanGaku2.Name = "lblKoseiKikinFutanGaku2"
        Me.lblKoseiKikinFutanGaku2.Size = New System.Drawing.Size(155, 21)
        Me.lblKoseiKikinFutanGaku2.TabIndex = 898
        Me.lblKoseiKikinFutanGaku2.Text = "及び徴収金"
        '
        'lblKoseiKikinDaikoGaku
        '
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblKoseiKikinDaikoGaku.Appearance = Appearance77
        Me.lblKoseiKikinDaikoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinDaikoGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinDaikoGaku.Location = New System.Drawing.Point(22, 1071)
        Me.lblKoseiKikinDaikoGaku.Name = "lblKoseiKikinDaikoGaku"
        Me.lblKoseiKikinDaikoGaku.Size = New System.Drawing.Size(204, 49)
        Me.lblKoseiKikinDaikoGaku.TabIndex = 899
        Me.lblKoseiKikinDaikoGaku.Text = "代行相当部分"
        '
        'lblKoseiKikinSogaku1
        '
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance78.TextVAlignAsString = "Bottom"
        Me.lblKoseiKikinSogaku1.Appearance = Appearance78
        Me.lblKoseiKikinSogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinSogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinSogaku1.Location = New System.Drawing.Point(22, 1021)
        Me.lblKoseiKikinSogaku1.Name = "lblKoseiKikinSogaku1"
        Me.lblKoseiKikinSogaku1.Size = New System.Drawing.Size(204, 22)
        Me.lblKoseiKikinSogaku1.TabIndex = 900
        Me.lblKoseiKikinSogaku1.Text = "事業主として負担する掛金及び"
        '
        'lblKoseiKikinSogaku2
        '
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance79.TextVAlignAsString = "Top"
        Me.lblKoseiKikinSogaku2.Appearance = Appearance79
        Me.lblKoseiKikinSogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinSogaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinSogaku2.Location = New System.Drawing.Point(22, 1049)
        Me.lblKoseiKikinSogaku2.Name = "lblKoseiKikinSogaku2"
        Me.lblKoseiKikinSogaku2.Size = New System.Drawing.Size(204, 21)
        Me.lblKoseiKikinSogaku2.TabIndex = 901
        Me.lblKoseiKikinSogaku2.Text = "負担金の総額"
        '
        'lblKoseiKikinFutanGaku3
        '
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Top"
        Me.lblKoseiKikinFutanGaku3.Appearance = Appearance80
        Me.lblKoseiKikinFutanGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinFutanGaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinFutanGaku3.Location = New System.Drawing.Point(162, 999)
        Me.lblKoseiKikinFutanGaku3.Name = "lblKoseiKikinFutanGaku3"
        Me.lblKoseiKikinFutanGaku3.Size = New System.Drawing.Size(64, 21)
        Me.lblKoseiKikinFutanGaku3.TabIndex = 902
        Me.lblKoseiKikinFutanGaku3.Text = "８－９"
        '
        'lblTekikakuTaishokuNennkinGaku1
        '
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance81.TextVAlignAsString = "Bottom"
        Me.lblTekikakuTaishokuNennkinGaku1.Appearance = Appearance81
        Me.lblTekikakuTaishokuNennkinGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuTaishokuNennkinGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuTaishokuNennkinGaku1.Location = New System.Drawing.Point(6, 1121)
        Me.lblTekikakuTaishokuNennkinGaku1.Name = "lblTekikakuTaishokuNennkinGaku1"
        Me.lblTekikakuTaishokuNennkinGaku1.Size = New System.Drawing.Size(220, 22)
        Me.lblTekikakuTaishokuNennkinGaku1.TabIndex = 904
        Me.lblTekikakuTaishokuNennkinGaku1.Text = "適格退職年金契約に基づく掛金及び"
        '
        'lblTekikakuTaishokuNennkinGaku2
        '
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance82.TextVAlignAsString = "Top"
        Me.lblTekikakuTaishokuNennkinGaku2.Appearance = Appearance82
        Me.lblTekikakuTaishokuNennkinGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuTaishokuNennkinGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuTaishokuNennkinGaku2.Location = New System.Drawing.Point(6, 1149)
        Me.lblTekikakuTaishokuNennkinGaku2.Name = "lblTekikakuTaishokuNennkinGaku2"
        Me.lblTekikakuTaishokuNennkinGaku2.Size = New System.Drawing.Size(220, 21)
        Me.lblTekikakuTaishokuNennkinGaku2.TabIndex = 905
        Me.lblTekikakuTaishokuNennkinGaku2.Text = "保険料"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 1320)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine43.TabIndex = 907
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 1370)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine44.TabIndex = 908
        Me.JalnorexLine44.TabStop = False
        '
        'lblRodoHakenUkeHoji
        '
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblRodoHakenUkeHoji.Appearance = Appearance83
        Me.lblRodoHakenUkeHoji.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenUkeHoji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenUkeHoji.Location = New System.Drawing.Point(112, 1290)
        Me.lblRodoHakenUkeHoji.Name = "lblRodoHakenUkeHoji"
        Me.lblRodoHakenUkeHoji.Size = New System.Drawing.Size(184, 16)
        Me.lblRodoHakenUkeHoji.TabIndex = 910
        Me.lblRodoHakenUkeHoji.Text = "労働者派遣等を受けた法人"
        '
        'lblRodoHakenShitaHoji
        '
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblRodoHakenShitaHoji.Appearance = Appearance84
        Me.lblRodoHakenShitaHoji.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenShitaHoji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenShitaHoji.Location = New System.Drawing.Point(520, 1290)
        Me.lblRodoHakenShitaHoji.Name = "lblRodoHakenShitaHoji"
        Me.lblRodoHakenShitaHoji.Size = New System.Drawing.Size(176, 16)
        Me.lblRodoHakenShitaHoji.TabIndex = 911
        Me.lblRodoHakenShitaHoji.Text = "労働者派遣等をした法人"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RollDown
        Me.JalnorexLine46.Location = New System.Drawing.Point(659, 1320)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine46.TabIndex = 912
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine47.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RollDown
        Me.JalnorexLine47.Location = New System.Drawing.Point(247, 1320)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 100)
        Me.JalnorexLine47.TabIndex = 913
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RollDown
        Me.JalnorexLine48.Location = New System.Drawing.Point(247, 1471)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine48.TabIndex = 914
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RollRight
        Me.JalnorexLine51.Location = New System.Drawing.Point(396, 1071)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(415, 99)
        Me.JalnorexLine51.TabIndex = 917
        Me.JalnorexLine51.TabStop = False
        '
        'lblMaru7
        '
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblMaru7.Appearance = Appearance85
        Me.lblMaru7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru7.JustifyFull = True
        Me.lblMaru7.Location = New System.Drawing.Point(225, 1338)
        Me.lblMaru7.Name = "lblMaru7"
        Me.lblMaru7.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru7.TabIndex = 919
        Me.lblMaru7.Text = "⑦"
        '
        'lblMaru8
        '
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblMaru8.Appearance = Appearance86
        Me.lblMaru8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru8.JustifyFull = True
        Me.lblMaru8.Location = New System.Drawing.Point(225, 1388)
        Me.lblMaru8.Name = "lblMaru8"
        Me.lblMaru8.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru8.TabIndex = 920
        Me.lblMaru8.Text = "⑧"
        '
        'lblMaru12
        '
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblMaru12.Appearance = Appearance87
        Me.lblMaru12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru12.JustifyFull = True
        Me.lblMaru12.Location = New System.Drawing.Point(225, 1488)
        Me.lblMaru12.Name = "lblMaru12"
        Me.lblMaru12.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru12.TabIndex = 921
        Me.lblMaru12.Text = "⑫"
        '
        'lblMaru10
        '
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblMaru10.Appearance = Appearance88
        Me.lblMaru10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru10.JustifyFull = True
        Me.lblMaru10.Location = New System.Drawing.Point(640, 1388)
        Me.lblMaru10.Name = "lblMaru10"
        Me.lblMaru10.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru10.TabIndex = 923
        Me.lblMaru10.Text = "⑩"
        '
        'lblMaru11
        '
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblMaru11.Appearance = Appearance89
        Me.lblMaru11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru11.JustifyFull = True
        Me.lblMaru11.Location = New System.Drawing.Point(640, 1438)
        Me.lblMaru11.Name = "lblMaru11"
        Me.lblMaru11.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru11.TabIndex = 924
        Me.lblMaru11.Text = "⑪"
        '
        'lblHoshuKyuyoTotal1
        '
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoTotal1.Appearance = Appearance90
        Me.lblHoshuKyuyoTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoTotal1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoTotal1.Location = New System.Drawing.Point(3, 1480)
        Me.lblHoshuKyuyoTotal1.Name = "lblHoshuKyuyoTotal1"
        Me.lblHoshuKyuyoTotal1.Size = New System.Drawing.Size(133, 16)
        Me.lblHoshuKyuyoTotal1.TabIndex = 925
        Me.lblHoshuKyuyoTotal1.Text = "報酬給与額の計算"
        '
        'lblHoshuKyuyoTotal2
        '
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoTotal2.Appearance = Appearance91
        Me.lblHoshuKyuyoTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoTotal2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoTotal2.Location = New System.Drawing.Point(64, 1500)
        Me.lblHoshuKyuyoTotal2.Name = "lblHoshuKyuyoTotal2"
        Me.lblHoshuKyuyoTotal2.Size = New System.Drawing.Size(136, 16)
        Me.lblHoshuKyuyoTotal2.TabIndex = 926
        Me.lblHoshuKyuyoTotal2.Text = "（③＋⑥＋⑧＋⑪）"
        '
        'lblRodoHakenmotoShiharaiTotal1
        '
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblRodoHakenmotoShiharaiTotal1.Appearance = Appearance92
        Me.lblRodoHakenmotoShiharaiTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenmotoShiharaiTotal1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenmotoShiharaiTotal1.Location = New System.Drawing.Point(4, 1330)
        Me.lblRodoHakenmotoShiharaiTotal1.Name = "lblRodoHakenmotoShiharaiTotal1"
        Me.lblRodoHakenmotoShiharaiTotal1.Size = New System.Drawing.Size(172, 16)
        Me.lblRodoHakenmotoShiharaiTotal1.TabIndex = 927
        Me.lblRodoHakenmotoShiharaiTotal1.Text = "派遣元に支払う金額の合計"
        '
        'lblRodoHakenmotoShiharaiTotal2
        '
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblRodoHakenmotoShiharaiTotal2.Appearance = Appearance93
        Me.lblRodoHakenmotoShiharaiTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenmotoShiharaiTotal2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenmotoShiharaiTotal2.Location = New System.Drawing.Point(96, 1350)
        Me.lblRodoHakenmotoShiharaiTotal2.Name = "lblRodoHakenmotoShiharaiTotal2"
        Me.lblRodoHakenmotoShiharaiTotal2.Size = New System.Drawing.Size(112, 16)
        Me.lblRodoHakenmotoShiharaiTotal2.TabIndex = 928
        Me.lblRodoHakenmotoShiharaiTotal2.Text = "別表5の3の2①"
        '
        'lblRodoHakenmotoShiharaiPercentGaku1
        '
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblRodoHakenmotoShiharaiPercentGaku1.Appearance = Appearance94
        Me.lblRodoHakenmotoShiharaiPercentGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakenmotoShiharaiPercentGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakenmotoShiharaiPercentGaku1.JustifyFull = True
        Me.lblRodoHakenmotoShiharaiPercentGaku1.Location = New System.Drawing.Point(15, 1388)
        Me.lblRodoHakenmotoShiharaiPercentGaku1.Name = "lblRodoHakenmotoShiharaiPercentGaku1"
        Me.lblRodoHakenmotoShiharaiPercentGaku1.Size = New System.Drawing.Size(40, 16)
        Me.lblRodoHakenmotoShiharaiPercentGaku1.TabIndex = 936
        Me.lblRodoHakenmotoShiharaiPercentGaku1.Text = "⑦  ×"
        '
        'lblRodoHakensakiShiharaiPercentGaku1
        '
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblRodoHakensakiShiharaiPercentGaku1.Appearance = Appearance95
        Me.lblRodoHakensakiShiharaiPercentGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakensakiShiharaiPercentGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakensakiShiharaiPercentGaku1.JustifyFull = True
        Me.lblRodoHakensakiShiharaiPercentGaku1.Location = New System.Drawing.Point(407, 1438)
        Me.lblRodoHakensakiShiharaiPercentGaku1.Name = "lblRodoHakensakiShiharaiPercentGaku1"
        Me.lblRodoHakensakiShiharaiPercentGaku1.Size = New System.Drawing.Size(179, 16)
        Me.lblRodoHakensakiShiharaiPercentGaku1.TabIndex = 937
        Me.lblRodoHakensakiShiharaiPercentGaku1.Text = "⑨－〔⑩×　　　  〕"
        '
        'lblRodoshaShiharaiTotal1
        '
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblRodoshaShiharaiTotal1.Appearance = Appearance96
        Me.lblRodoshaShiharaiTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaShiharaiTotal1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaShiharaiTotal1.Location = New System.Drawing.Point(405, 1330)
        Me.lblRodoshaShiharaiTotal1.Name = "lblRodoshaShiharaiTotal1"
        Me.lblRodoshaShiharaiTotal1.Size = New System.Drawing.Size(240, 16)
        Me.lblRodoshaShiharaiTotal1.TabIndex = 938
        Me.lblRodoshaShiharaiTotal1.Text = "派遣労働者等に支払う報酬給与額の合計"
        '
        'lblRodoshaShiharaiTotal2
        '
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblRodoshaShiharaiTotal2.Appearance = Appearance97
        Me.lblRodoshaShiharaiTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaShiharaiTotal2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaShiharaiTotal2.Location = New System.Drawing.Point(544, 1350)
        Me.lblRodoshaShiharaiTotal2.Name = "lblRodoshaShiharaiTotal2"
        Me.lblRodoshaShiharaiTotal2.Size = New System.Drawing.Size(96, 16)
        Me.lblRodoshaShiharaiTotal2.TabIndex = 939
        Me.lblRodoshaShiharaiTotal2.Text = "別表5の3の2②"
        '
        'lblRodoHakensakiShiharaiTotal2
        '
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblRodoHakensakiShiharaiTotal2.Appearance = Appearance98
        Me.lblRodoHakensakiShiharaiTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoHakensakiShiharaiTotal2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoHakensakiShiharaiTotal2.Location = New System.Drawing.Point(544, 1400)
        Me.lblRodoHakensakiShiharaiTotal2.Name = "lblRodoHakensakiShiharaiTotal2"
        Me.lblRodoHakensakiShiharaiTotal2.Size = New System.Drawing.Size(96, 16)
        Me.lblRodoHakensakiShiharaiTotal2.TabIndex = 940
        Me.lblRodoHakensakiShiharaiTotal2.Text = "別表5の3の2③"
        '
        'lblRodoHakensakiShiharaiTotal1
        '
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblRodoHakensakiShiharaiTotal1.Appearance = Appearance99

    End Sub

End Class
