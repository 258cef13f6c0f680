Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 画面項目の初期化処理（パート１２）
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC20))
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblNofuToukiKintoWarigaku
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblNofuToukiKintoWarigaku.Appearance = appearance1
        Me.lblNofuToukiKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuToukiKintoWarigaku.JustifyPaddingLeft = 10
        Me.lblNofuToukiKintoWarigaku.JustifyPaddingRight = 270
        Me.lblNofuToukiKintoWarigaku.Location = New System.Drawing.Point(33, 562)
        Me.lblNofuToukiKintoWarigaku.Name = "lblNofuToukiKintoWarigaku"
        Me.lblNofuToukiKintoWarigaku.Size = New System.Drawing.Size(628, 44)
        Me.lblNofuToukiKintoWarigaku.TabIndex = 1808
        Me.lblNofuToukiKintoWarigaku.Text = "（内中間申告分）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 既に納付の確定した当期分の均等割額"
        '
        'lblForeignShotokuKojoGakuNo
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGakuNo.Appearance = appearance2
        Me.lblForeignShotokuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGakuNo.Location = New System.Drawing.Point(446, 318)
        Me.lblForeignShotokuKojoGakuNo.Name = "lblForeignShotokuKojoGakuNo"
        Me.lblForeignShotokuKojoGakuNo.Size = New System.Drawing.Size(18, 26)
        Me.lblForeignShotokuKojoGakuNo.TabIndex = 2043
        Me.lblForeignShotokuKojoGakuNo.Text = "⑨"
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom_Right
        Me.JalnorexLine134.Location = New System.Drawing.Point(461, 317)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine134.TabIndex = 2046
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine164
        '
        Me.JalnorexLine164.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom_Right
        Me.JalnorexLine164.Location = New System.Drawing.Point(609, 317)
        Me.JalnorexLine164.Name = "JalnorexLine164"
        Me.JalnorexLine164.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine164.TabIndex = 2045
        Me.JalnorexLine164.TabStop = False
        '
        'lblForeignShotokuKojoGaku
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku.Appearance = appearance3
        Me.lblForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblForeignShotokuKojoGaku.JustifyFull = True
        Me.lblForeignShotokuKojoGaku.JustifyPaddingLeft = 10
        Me.lblForeignShotokuKojoGaku.JustifyPaddingRight = 30
        Me.lblForeignShotokuKojoGaku.Location = New System.Drawing.Point(3, 317)
        Me.lblForeignShotokuKojoGaku.Name = "lblForeignShotokuKojoGaku"
        Me.lblForeignShotokuKojoGaku.Size = New System.Drawing.Size(442, 27)
        Me.lblForeignShotokuKojoGaku.TabIndex = 2048
        Me.lblForeignShotokuKojoGaku.Text = "外国関係会社等に係る控除対象所得税額等相当額の控除額"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom_Right
        Me.JalnorexLine56.Location = New System.Drawing.Point(462, 429)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(148, 43)
        Me.JalnorexLine56.TabIndex = 1786
        Me.JalnorexLine56.TabStop = False
        '
        'lblKazeiHyojunHojinzeigaku2_1
        '
        appearance22.TextVAlignAsString = "Bottom"
        Me.lblKazeiHyojunHojinzeigaku2_1.Appearance = appearance22
        Me.lblKazeiHyojunHojinzeigaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!)
        Me.lblKazeiHyojunHojinzeigaku2_1.JustifyPaddingLeft = 10
        Me.lblKazeiHyojunHojinzeigaku2_1.Location = New System.Drawing.Point(13, 228)
        Me.lblKazeiHyojunHojinzeigaku2_1.Name = "lblKazeiHyojunHojinzeigaku2_1"
        Me.lblKazeiHyojunHojinzeigaku2_1.Size = New System.Drawing.Size(435, 30)
        Me.lblKazeiHyojunHojinzeigaku2_1.TabIndex = 1704
        Me.lblKazeiHyojunHojinzeigaku2_1.Text = "2以上の市町村に事務所又は事業所を有する法人における課税標準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "となる法人税額及びその法人税割額"
        '
        'pnlKanyoZeirishi
        '
        Me.pnlKanyoZeirishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKanyoZeirishi.Controls.Add(Me.txtJimushoName)
        Me.pnlKanyoZeirishi.Controls.Add(Me.txtTelNo2)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine117)
        Me.pnlKanyoZeirishi.Controls.Add(Me.lblTelNo2)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine114)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine118)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine119)
        Me.pnlKanyoZeirishi.Controls.Add(Me.lblKanyoZeirishi1)
        Me.pnlKanyoZeirishi.Controls.Add(Me.lblKanyoZeirishi2)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine116)
        Me.pnlKanyoZeirishi.Controls.Add(Me.txtKanyoZeirishi)
        Me.pnlKanyoZeirishi.Location = New System.Drawing.Point(378, 1524)
        Me.pnlKanyoZeirishi.Name = "pnlKanyoZeirishi"
        Me.pnlKanyoZeirishi.Size = New System.Drawing.Size(448, 82)
        Me.pnlKanyoZeirishi.TabIndex = 4
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(101, 4)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(329, 21)
        Me.txtJimushoName.TabIndex = 105
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTelNo2
        '
        Me.txtTelNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo2.IsOverWrite = False
        Me.txtTelNo2.Location = New System.Drawing.Point(277, 52)
        Me.txtTelNo2.Name = "txtTelNo2"
        Me.txtTelNo2.Size = New System.Drawing.Size(153, 21)
        Me.txtTelNo2.TabIndex = 107
        Me.txtTelNo2.Tel = ""
        Me.txtTelNo2.Tel1 = ""
        Me.txtTelNo2.Tel2 = ""
        Me.txtTelNo2.Tel3 = ""
        Me.txtTelNo2.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo2.Value = ""
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Right
        Me.JalnorexLine117.LineWidth = 2
        Me.JalnorexLine117.Location = New System.Drawing.Point(446, 0)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine117.TabIndex = 664
        Me.JalnorexLine117.TabStop = False
        '
        'lblTelNo2
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblTelNo2.Appearance = appearance4
        Me.lblTelNo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTelNo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTelNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNo2.Location = New System.Drawing.Point(230, 56)
        Me.lblTelNo2.Name = "lblTelNo2"
        Me.lblTelNo2.Size = New System.Drawing.Size(224, 16)
        Me.lblTelNo2.TabIndex = 2013
        Me.lblTelNo2.Text = "(電話　　　　　　      　 )"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Line
        Me.JalnorexLine114.LineWidth = 2
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 80)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(448, 2)
        Me.JalnorexLine114.TabIndex = 677
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Line
        Me.JalnorexLine118.LineWidth = 2
        Me.JalnorexLine118.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(448, 2)
        Me.JalnorexLine118.TabIndex = 60
        Me.JalnorexLine118.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Right
        Me.JalnorexLine119.LineWidth = 2
        Me.JalnorexLine119.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine119.TabIndex = 663
        Me.JalnorexLine119.TabStop = False
        '
        'lblKanyoZeirishi1
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblKanyoZeirishi1.Appearance = appearance5
        Me.lblKanyoZeirishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanyoZeirishi1.JustifyFull = True
        Me.lblKanyoZeirishi1.JustifyPaddingLeft = 1
        Me.lblKanyoZeirishi1.JustifyPaddingRight = 1
        Me.lblKanyoZeirishi1.Location = New System.Drawing.Point(7, 16)
        Me.lblKanyoZeirishi1.Name = "lblKanyoZeirishi1"
        Me.lblKanyoZeirishi1.Size = New System.Drawing.Size(89, 24)
        Me.lblKanyoZeirishi1.TabIndex = 661
        Me.lblKanyoZeirishi1.Text = "関与税理士"
        '
        'lblKanyoZeirishi2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Top"
        Me.lblKanyoZeirishi2.Appearance = appearance6
        Me.lblKanyoZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanyoZeirishi2.JustifyFull = True
        Me.lblKanyoZeirishi2.JustifyPaddingLeft = 1
        Me.lblKanyoZeirishi2.JustifyPaddingRight = 1
        Me.lblKanyoZeirishi2.Location = New System.Drawing.Point(7, 41)
        Me.lblKanyoZeirishi2.Name = "lblKanyoZeirishi2"
        Me.lblKanyoZeirishi2.Size = New System.Drawing.Size(89, 24)
        Me.lblKanyoZeirishi2.TabIndex = 2007
        Me.lblKanyoZeirishi2.Text = "署名"
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Right
        Me.JalnorexLine116.Location = New System.Drawing.Point(96, 1)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine116.TabIndex = 665
        Me.JalnorexLine116.TabStop = False
        '
        'txtKanyoZeirishi
        '
        Me.txtKanyoZeirishi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanyoZeirishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanyoZeirishi.HighlightText = True
        Me.txtKanyoZeirishi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanyoZeirishi.Location = New System.Drawing.Point(101, 27)
        Me.txtKanyoZeirishi.MaxLength = 40
        Me.txtKanyoZeirishi.Name = "txtKanyoZeirishi"
        Me.txtKanyoZeirishi.ReadOnly = True
        Me.txtKanyoZeirishi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKanyoZeirishi.Size = New System.Drawing.Size(329, 21)
        Me.txtKanyoZeirishi.TabIndex = 106
        Me.txtKanyoZeirishi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'pnlHtsC20_2
        '
        Me.pnlHtsC20_2.AutoScroll = True
        Me.pnlHtsC20_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsC20_2.Controls.Add(Me.txtHojinNozeichiAddress2)
        Me.pnlHtsC20_2.Controls.Add(Me.btnShozichiTeisei)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine130)
        Me.pnlHtsC20_2.Controls.Add(Me.lblHojinNumber)
        Me.pnlHtsC20_2.Controls.Add(Me.txtHojinNumber)
        Me.pnlHtsC20_2.Controls.Add(Me.txtKimatsuShihonto)
        Me.pnlHtsC20_2.Controls.Add(Me.lblKimatsuShihonto2)
        Me.pnlHtsC20_2.Controls.Add(Me.lblKimatsuShihonto1)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine127)
        Me.pnlHtsC20_2.Controls.Add(Me.txtKeiriSekininshaFurigana)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine162)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine161)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine120)
        Me.pnlHtsC20_2.Controls.Add(Me.txtTelNo1)
        Me.pnlHtsC20_2.Controls.Add(Me.picEtaxMark)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKiso1_2)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShuseiShinkokuKisoDateDay)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShuseiShinkokuKisoDateMonth)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShuseiShinkokuKisoDateYear)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShinkokuKisoKbn)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShinkokuKisoDateDay)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShinkokuKisoDateMonth)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShinkokuKisoDateYear)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShuseiShinkokuKisoDateDay)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShuseiShinkokuKisoDateMonth)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShuseiShinkokuKisoDateYear)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKiso5)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKisoDateDay)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKisoDateMonth)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKisoDateYear)
        Me.pnlHtsC20_2.Controls.Add(Me.txtEltaxTeishutsusakiGuide)
        Me.pnlHtsC20_2.Controls.Add(Me.lblEltaxTeishutsusaki)
        Me.pnlHtsC20_2.Controls.Add(Me.txtEltaxTeishutsusaki)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine131)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine132)
        Me.pnlHtsC20_2.Controls.Add(Me.pnlHeadNew)
        Me.pnlHtsC20_2.Controls.Add(Me.pnlHeadOld)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShozaiti2)
        Me.pnlHtsC20_2.Controls.Add(Me.txtShozaiti1)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine141)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine140)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine139)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine138)
        Me.pnlHtsC20_2.Controls.Add(Me.txtJugyoShumoku)
        Me.pnlHtsC20_2.Controls.Add(Me.lblJugyoShumoku)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKiso1_1)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine135)
        Me.pnlHtsC20_2.Controls.Add(Me.lblyy)
        Me.pnlHtsC20_2.Controls.Add(Me.lblmm)
        Me.pnlHtsC20_2.Controls.Add(Me.lbldd)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuNengappi)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine129)
        Me.pnlHtsC20_2.Controls.Add(Me.lblDono)
        Me.pnlHtsC20_2.Controls.Add(Me.txtKeiriSekininshaName)
        Me.pnlHtsC20_2.Controls.Add(Me.lblKeiriSekininshaName2)
        Me.pnlHtsC20_2.Controls.Add(Me.lblKeiriSekininshaName1)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine122)
        Me.pnlHtsC20_2.Controls.Add(Me.lblDaihyoName2)
        Me.pnlHtsC20_2.Controls.Add(Me.lblDaihyoName1)
        Me.pnlHtsC20_2.Controls.Add(Me.txtDaihyoName)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine121)
        Me.pnlHtsC20_2.Controls.Add(Me.txtDaihyoFrigana)
        Me.pnlHtsC20_2.Controls.Add(Me.lblDaihyoFrigana)
        Me.pnlHtsC20_2.Controls.Add(Me.lblHojinName)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine115)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsC20_2.Controls.Add(Me.txtHojinName)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsC20_2.Controls.Add(Me.txtHojinFurigana)
        Me.pnlHtsC20_2.Controls.Add(Me.lblHojinFurigana)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShozaiti1)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShozaiti2)
        Me.pnlHtsC20_2.Controls.Add(Me.cboTeishutsusakiName)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine123)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine133)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine136)
        Me.pnlHtsC20_2.Controls.Add(Me.JalnorexLine137)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKiso4)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKiso3)
        Me.pnlHtsC20_2.Controls.Add(Me.lblShinkokuKiso2)
        Me.pnlHtsC20_2.Controls.Add(Me.lblTelNo1)
        Me.pnlHtsC20_2.Controls.Add(Me.lblKeiriSekininshaFurigana)
        Me.pnlHtsC20_2.Location = New System.Drawing.Point(1, 58)
        Me.pnlHtsC20_2.Name = "pnlHtsC20_2"
        Me.pnlHtsC20_2.Size = New System.Drawing.Size(824, 265)
        Me.pnlHtsC20_2.TabIndex = 1
        '
        'txtHojinNozeichiAddress2
        '
        Me.txtHojinNozeichiAddress2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojinNozeichiAddress2.HighlightText = True
        Me.txtHojinNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinNozeichiAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHojinNozeichiAddress2.IsScaleChanging = False
        Me.txtHojinNozeichiAddress2.Location = New System.Drawing.Point(56, 68)
        Me.txtHojinNozeichiAddress2.MaxLength = 40
        Me.txtHojinNozeichiAddress2.MaxRow = 2
        Me.txtHojinNozeichiAddress2.Name = "txtHojinNozeichiAddress2"
        Me.txtHojinNozeichiAddress2.ReadOnly = True
        Me.txtHojinNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHojinNozeichiAddress2.Size = New System.Drawing.Size(325, 37)
        Me.txtHojinNozeichiAddress2.TabIndex = 7
        Me.txtHojinNozeichiAddress2.TabStop = False
        Me.txtHojinNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtHojinNozeichiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShozichiTeisei.ExecuteEnterClick = False
        Me.btnShozichiTeisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShozichiTeisei.Location = New System.Drawing.Point(4, 116)
        Me.btnShozichiTeisei.MoveShiftEnter = True
        Me.btnShozichiTeisei.Name = "btnShozichiTeisei"
        Me.btnShozichiTeisei.Size = New System.Drawing.Size(48, 35)
        Me.btnShozichiTeisei.TabIndex = 3212
        Me.btnShozichiTeisei.TabStop = False
        Me.btnShozichiTeisei.Text = "所在地訂正"
        Me.btnShozichiTeisei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Line
        Me.JalnorexLine130.Location = New System.Drawing.Point(601, 26)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(221, 1)
        Me.JalnorexLine130.TabIndex = 1900
        Me.JalnorexLine130.TabStop = False
        '
        'lblHojinNumber
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = appearance11
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.Enabled = False
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(603, 6)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(139, 21)
        Me.lblHojinNumber.TabIndex = 2551
        Me.lblHojinNumber.Text = "法人番号"
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(616, 33)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 2550
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKimatsuShihonto
        '
        Me.txtKimatsuShihonto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKimatsuShihonto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonto.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKimatsuShihonto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKimatsuShihonto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.Location = New System.Drawing.Point(681, 234)
        Me.txtKimatsuShihonto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonto.Name = "txtKimatsuShihonto"
        Me.txtKimatsuShihonto.ReadOnly = True
        Me.txtKimatsuShihonto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKimatsuShihonto.Size = New System.Drawing.Size(137, 20)
        Me.txtKimatsuShihonto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.TabIndex = 17
        Me.txtKimatsuShihonto.Value = Nothing
        '
        'lblKimatsuShihonto2
        '
        appearance83.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto2.Appearance = appearance83
        Me.lblKimatsuShihonto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto2.JustifyFull = True
        Me.lblKimatsuShihonto2.Location = New System.Drawing.Point(462, 242)
        Me.lblKimatsuShihonto2.Name = "lblKimatsuShihonto2"
        Me.lblKimatsuShihonto2.Size = New System.Drawing.Size(189, 16)
        Me.lblKimatsuShihonto2.TabIndex = 1935
        Me.lblKimatsuShihonto2.Text = "資本金等の額"
        '
        'lblKimatsuShihonto1
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto1.Appearance = appearance10
        Me.lblKimatsuShihonto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto1.JustifyFull = True
        Me.lblKimatsuShihonto1.Location = New System.Drawing.Point(462, 229)
        Me.lblKimatsuShihonto1.Name = "lblKimatsuShihonto1"
        Me.lblKimatsuShihonto1.Size = New System.Drawing.Size(189, 16)
        Me.lblKimatsuShihonto1.TabIndex = 1934
        Me.lblKimatsuShihonto1.Text = "期末現在の"
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Right
        Me.JalnorexLine127.Location = New System.Drawing.Point(677, 222)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine127.TabIndex = 1931
        Me.JalnorexLine127.TabStop = False
        '
        'txtKeiriSekininshaFurigana
        '
        Me.txtKeiriSekininshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriSekininshaFurigana.Format = "H"
        Me.txtKeiriSekininshaFurigana.HighlightText = True
        Me.txtKeiriSekininshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKeiriSekininshaFurigana.Location = New System.Drawing.Point(288, 210)
        Me.txtKeiriSekininshaFurigana.MaxLength = 30
        Me.txtKeiriSekininshaFurigana.Name = "txtKeiriSekininshaFurigana"
        Me.txtKeiriSekininshaFurigana.ReadOnly = True
        Me.txtKeiriSekininshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKeiriSekininshaFurigana.Size = New System.Drawing.Size(160, 21)
        Me.txtKeiriSekininshaFurigana.TabIndex = 14
        Me.txtKeiriSekininshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine162
        '
        Me.JalnorexLine162.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine162.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Line
        Me.JalnorexLine162.Location = New System.Drawing.Point(283, 234)
        Me.JalnorexLine162.Name = "JalnorexLine162"
        Me.JalnorexLine162.Size = New System.Drawing.Size(169, 1)
        Me.JalnorexLine162.TabIndex = 2533
        Me.JalnorexLine162.TabStop = False
        '
        'JalnorexLine161
        '
        Me.JalnorexLine161.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Right
        Me.JalnorexLine161.Location = New System.Drawing.Point(283, 207)
        Me.JalnorexLine161.Name = "JalnorexLine161"
        Me.JalnorexLine161.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine161.TabIndex = 2532
        Me.JalnorexLine161.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Top_Right
        Me.JalnorexLine120.Location = New System.Drawing.Point(221, 207)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine120.TabIndex = 1708
        Me.JalnorexLine120.TabStop = False
        '
        'txtTelNo1
        '
        Me.txtTelNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo1.IsOverWrite = False
        Me.txtTelNo1.Location = New System.Drawing.Point(286, 123)
        Me.txtTelNo1.Name = "txtTelNo1"
        Me.txtTelNo1.Size = New System.Drawing.Size(153, 21)
        Me.txtTelNo1.TabIndex = 9
        Me.txtTelNo1.Tel = ""
        Me.txtTelNo1.Tel1 = ""
        Me.txtTelNo1.Tel2 = ""
        Me.txtTelNo1.Tel3 = ""
        Me.txtTelNo1.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo1.Value = ""
        '
        'picEtaxMark
        '
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = CType(resources.GetObject("picEtaxMark.Image"), Object)
        Me.picEtaxMark.Location = New System.Drawing.Point(5, 34)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 2530
        '
        'lblShinkokuKiso1_2
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShinkokuKiso1_2.Appearance = appearance7
        Me.lblShinkokuKiso1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKiso1_2.JustifyFull = True
        Me.lblShinkokuKiso1_2.JustifyPaddingLeft = 1
        Me.lblShinkokuKiso1_2.JustifyPaddingRight = 1
        Me.lblShinkokuKiso1_2.Location = New System.Drawing.Point(453, 90)
        Me.lblShinkokuKiso1_2.Name = "lblShinkokuKiso1_2"
        Me.lblShinkokuKiso1_2.Size = New System.Drawing.Size(65, 15)
        Me.lblShinkokuKiso1_2.TabIndex = 2529
        Me.lblShinkokuKiso1_2.Text = "の基礎"
        '
        'lblShuseiShinkokuKisoDateDay
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkokuKisoDateDay.Appearance = appearance8
        Me.lblShuseiShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkokuKisoDateDay.JustifyPaddingLeft = 5
        Me.lblShuseiShinkokuKisoDateDay.JustifyPaddingRight = 5
        Me.lblShuseiShinkokuKisoDateDay.Location = New System.Drawing.Point(704, 65)
        Me.lblShuseiShinkokuKisoDateDay.Name = "lblShuseiShinkokuKisoDateDay"
        Me.lblShuseiShinkokuKisoDateDay.Size = New System.Drawing.Size(28, 13)
        Me.lblShuseiShinkokuKisoDateDay.TabIndex = 2528
        Me.lblShuseiShinkokuKisoDateDay.Text = "日"
        '
        'lblShuseiShinkokuKisoDateMonth
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkokuKisoDateMonth.Appearance = appearance9
        Me.lblShuseiShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkokuKisoDateMonth.JustifyPaddingLeft = 5

    End Sub
End Class
