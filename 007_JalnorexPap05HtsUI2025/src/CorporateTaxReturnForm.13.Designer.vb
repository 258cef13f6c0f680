Partial Class frmHtsB01
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKasoKeiriKojoZei_3
        '
        Me.lblKasoKeiriKojoZei_3.Location = New System.Drawing.Point(214, 398)
        Me.lblKasoKeiriKojoZei_3.Name = "lblKasoKeiriKojoZei_3"
        Me.lblKasoKeiriKojoZei_3.Size = New System.Drawing.Size(21, 26)
        Me.lblKasoKeiriKojoZei_3.TabIndex = 981
        Me.lblKasoKeiriKojoZei_3.Text = "11"
        '
        'lblShuseiNofuZeiTenki_2_1
        '
        Appearance287.TextHAlignAsString = "Center"
        Appearance287.TextVAlignAsString = "Top"
        Me.lblShuseiNofuZeiTenki_2_1.Appearance = Appearance287
        Me.lblShuseiNofuZeiTenki_2_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiNofuZeiTenki_2_1.JustifyPaddingLeft = 1
        Me.lblShuseiNofuZeiTenki_2_1.JustifyPaddingRight = 1
        Me.lblShuseiNofuZeiTenki_2_1.Location = New System.Drawing.Point(386, 414)
        Me.lblShuseiNofuZeiTenki_2_1.Name = "lblShuseiNofuZeiTenki_2_1"
        Me.lblShuseiNofuZeiTenki_2_1.Size = New System.Drawing.Size(200, 10)
        Me.lblShuseiNofuZeiTenki_2_1.TabIndex = 716
        Me.lblShuseiNofuZeiTenki_2_1.Text = "（57）"
        '
        'lblShuseiNofuZeiTenki_1
        '
        Appearance288.TextVAlignAsString = "Bottom"
        Me.lblShuseiNofuZeiTenki_1.Appearance = Appearance288
        Me.lblShuseiNofuZeiTenki_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiNofuZeiTenki_1.JustifyFull = True
        Me.lblShuseiNofuZeiTenki_1.JustifyPaddingLeft = 1
        Me.lblShuseiNofuZeiTenki_1.JustifyPaddingRight = 1
        Me.lblShuseiNofuZeiTenki_1.Location = New System.Drawing.Point(386, 378)
        Me.lblShuseiNofuZeiTenki_1.Name = "lblShuseiNofuZeiTenki_1"
        Me.lblShuseiNofuZeiTenki_1.Size = New System.Drawing.Size(200, 15)
        Me.lblShuseiNofuZeiTenki_1.TabIndex = 143
        Me.lblShuseiNofuZeiTenki_1.Text = "この申告により納付すべき法人税額"
        '
        'lblShuseiNofuZeiTenki_2
        '
        Appearance289.TextVAlignAsString = "Top"
        Me.lblShuseiNofuZeiTenki_2.Appearance = Appearance289
        Me.lblShuseiNofuZeiTenki_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiNofuZeiTenki_2.JustifyFull = True
        Me.lblShuseiNofuZeiTenki_2.JustifyPaddingLeft = 1
        Me.lblShuseiNofuZeiTenki_2.JustifyPaddingRight = 1
        Me.lblShuseiNofuZeiTenki_2.Location = New System.Drawing.Point(386, 396)
        Me.lblShuseiNofuZeiTenki_2.Name = "lblShuseiNofuZeiTenki_2"
        Me.lblShuseiNofuZeiTenki_2.Size = New System.Drawing.Size(200, 15)
        Me.lblShuseiNofuZeiTenki_2.TabIndex = 293
        Me.lblShuseiNofuZeiTenki_2.Text = "又は減少する還付請求税額"
        '
        'lblKampuTotal_2
        '
        Appearance290.TextHAlignAsString = "Center"
        Appearance290.TextVAlignAsString = "Middle"
        Me.lblKampuTotal_2.Appearance = Appearance290
        Me.lblKampuTotal_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuTotal_2.Location = New System.Drawing.Point(413, 334)
        Me.lblKampuTotal_2.Name = "lblKampuTotal_2"
        Me.lblKampuTotal_2.Size = New System.Drawing.Size(174, 19)
        Me.lblKampuTotal_2.TabIndex = 125
        Me.lblKampuTotal_2.Text = "（21）＋（22）＋（23）"
        '
        'lblKampuTotal_1
        '
        Appearance291.TextHAlignAsString = "Center"
        Appearance291.TextVAlignAsString = "Middle"
        Me.lblKampuTotal_1.Appearance = Appearance291
        Me.lblKampuTotal_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuTotal_1.Location = New System.Drawing.Point(413, 311)
        Me.lblKampuTotal_1.Name = "lblKampuTotal_1"
        Me.lblKampuTotal_1.Size = New System.Drawing.Size(174, 23)
        Me.lblKampuTotal_1.TabIndex = 126
        Me.lblKampuTotal_1.Text = "計"
        '
        'lblKampuSeikyuZei_1
        '
        Appearance292.TextVAlignAsString = "Bottom"
        Me.lblKampuSeikyuZei_1.Appearance = Appearance292
        Me.lblKampuSeikyuZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuSeikyuZei_1.JustifyFull = True
        Me.lblKampuSeikyuZei_1.JustifyPaddingLeft = 1
        Me.lblKampuSeikyuZei_1.JustifyPaddingRight = 1
        Me.lblKampuSeikyuZei_1.Location = New System.Drawing.Point(413, 259)
        Me.lblKampuSeikyuZei_1.Name = "lblKampuSeikyuZei_1"
        Me.lblKampuSeikyuZei_1.Size = New System.Drawing.Size(174, 21)
        Me.lblKampuSeikyuZei_1.TabIndex = 658
        Me.lblKampuSeikyuZei_1.Text = "欠損金の繰戻しに"
        '
        'lblKampuSeikyuZei_2
        '
        Appearance293.TextVAlignAsString = "Top"
        Me.lblKampuSeikyuZei_2.Appearance = Appearance293
        Me.lblKampuSeikyuZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuSeikyuZei_2.JustifyFull = True
        Me.lblKampuSeikyuZei_2.JustifyPaddingLeft = 1
        Me.lblKampuSeikyuZei_2.JustifyPaddingRight = 1
        Me.lblKampuSeikyuZei_2.Location = New System.Drawing.Point(413, 281)
        Me.lblKampuSeikyuZei_2.Name = "lblKampuSeikyuZei_2"
        Me.lblKampuSeikyuZei_2.Size = New System.Drawing.Size(174, 21)
        Me.lblKampuSeikyuZei_2.TabIndex = 122
        Me.lblKampuSeikyuZei_2.Text = "よる還付請求税額"
        '
        'lblChukanNofuGaku_2
        '
        Appearance294.TextHAlignAsString = "Center"
        Appearance294.TextVAlignAsString = "Top"
        Me.lblChukanNofuGaku_2.Appearance = Appearance294
        Me.lblChukanNofuGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanNofuGaku_2.Location = New System.Drawing.Point(413, 239)
        Me.lblChukanNofuGaku_2.Name = "lblChukanNofuGaku_2"
        Me.lblChukanNofuGaku_2.Size = New System.Drawing.Size(174, 13)
        Me.lblChukanNofuGaku_2.TabIndex = 121
        Me.lblChukanNofuGaku_2.Text = "（14） － （13）"
        '
        'lblChukanNofuGaku_1
        '
        Me.lblChukanNofuGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanNofuGaku_1.JustifyFull = True
        Me.lblChukanNofuGaku_1.JustifyPaddingLeft = 1
        Me.lblChukanNofuGaku_1.JustifyPaddingRight = 1
        Me.lblChukanNofuGaku_1.Location = New System.Drawing.Point(413, 224)
        Me.lblChukanNofuGaku_1.Name = "lblChukanNofuGaku_1"
        Me.lblChukanNofuGaku_1.Size = New System.Drawing.Size(174, 15)
        Me.lblChukanNofuGaku_1.TabIndex = 120
        Me.lblChukanNofuGaku_1.Text = "中間納付額"
        '
        'lblShotokuZeiKampuGaku_2
        '
        Appearance295.TextHAlignAsString = "Center"
        Appearance295.TextVAlignAsString = "Top"
        Me.lblShotokuZeiKampuGaku_2.Appearance = Appearance295
        Me.lblShotokuZeiKampuGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeiKampuGaku_2.Location = New System.Drawing.Point(413, 204)
        Me.lblShotokuZeiKampuGaku_2.Name = "lblShotokuZeiKampuGaku_2"
        Me.lblShotokuZeiKampuGaku_2.Size = New System.Drawing.Size(174, 13)
        Me.lblShotokuZeiKampuGaku_2.TabIndex = 119
        Me.lblShotokuZeiKampuGaku_2.Text = "（20）"
        '
        'lblShotokuZeiKampuGaku_1
        '
        Appearance296.TextVAlignAsString = "Bottom"
        Me.lblShotokuZeiKampuGaku_1.Appearance = Appearance296
        Me.lblShotokuZeiKampuGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeiKampuGaku_1.JustifyFull = True
        Me.lblShotokuZeiKampuGaku_1.JustifyPaddingLeft = 1
        Me.lblShotokuZeiKampuGaku_1.JustifyPaddingRight = 1
        Me.lblShotokuZeiKampuGaku_1.Location = New System.Drawing.Point(413, 189)
        Me.lblShotokuZeiKampuGaku_1.Name = "lblShotokuZeiKampuGaku_1"
        Me.lblShotokuZeiKampuGaku_1.Size = New System.Drawing.Size(174, 15)
        Me.lblShotokuZeiKampuGaku_1.TabIndex = 114
        Me.lblShotokuZeiKampuGaku_1.Text = "所得税額等の還付金額"
        '
        'lblShotokuNonKojoGaku_2
        '
        Appearance297.TextHAlignAsString = "Center"
        Appearance297.TextVAlignAsString = "Top"
        Me.lblShotokuNonKojoGaku_2.Appearance = Appearance297
        Me.lblShotokuNonKojoGaku_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuNonKojoGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuNonKojoGaku_2.Location = New System.Drawing.Point(413, 169)
        Me.lblShotokuNonKojoGaku_2.Name = "lblShotokuNonKojoGaku_2"
        Me.lblShotokuNonKojoGaku_2.Size = New System.Drawing.Size(174, 13)
        Me.lblShotokuNonKojoGaku_2.TabIndex = 635
        Me.lblShotokuNonKojoGaku_2.Text = "（18）－（19）"
        '
        'lblShotokuNonKojoGaku_1
        '
        Appearance298.TextVAlignAsString = "Bottom"
        Me.lblShotokuNonKojoGaku_1.Appearance = Appearance298
        Me.lblShotokuNonKojoGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuNonKojoGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuNonKojoGaku_1.JustifyFull = True
        Me.lblShotokuNonKojoGaku_1.JustifyPaddingLeft = 1
        Me.lblShotokuNonKojoGaku_1.JustifyPaddingRight = 1
        Me.lblShotokuNonKojoGaku_1.Location = New System.Drawing.Point(413, 154)
        Me.lblShotokuNonKojoGaku_1.Name = "lblShotokuNonKojoGaku_1"
        Me.lblShotokuNonKojoGaku_1.Size = New System.Drawing.Size(174, 15)
        Me.lblShotokuNonKojoGaku_1.TabIndex = 634
        Me.lblShotokuNonKojoGaku_1.Text = "控除しきれなかった金額"
        '
        'lblShotokuKojoGaku_2
        '
        Appearance299.TextHAlignAsString = "Center"
        Appearance299.TextVAlignAsString = "Top"
        Me.lblShotokuKojoGaku_2.Appearance = Appearance299
        Me.lblShotokuKojoGaku_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGaku_2.Location = New System.Drawing.Point(413, 134)
        Me.lblShotokuKojoGaku_2.Name = "lblShotokuKojoGaku_2"
        Me.lblShotokuKojoGaku_2.Size = New System.Drawing.Size(174, 13)
        Me.lblShotokuKojoGaku_2.TabIndex = 633
        Me.lblShotokuKojoGaku_2.Text = "（12）"
        '
        'lblShotokuKojoGaku_1
        '
        Appearance300.TextVAlignAsString = "Bottom"
        Me.lblShotokuKojoGaku_1.Appearance = Appearance300
        Me.lblShotokuKojoGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGaku_1.JustifyFull = True
        Me.lblShotokuKojoGaku_1.JustifyPaddingLeft = 1
        Me.lblShotokuKojoGaku_1.JustifyPaddingRight = 1
        Me.lblShotokuKojoGaku_1.Location = New System.Drawing.Point(413, 119)
        Me.lblShotokuKojoGaku_1.Name = "lblShotokuKojoGaku_1"
        Me.lblShotokuKojoGaku_1.Size = New System.Drawing.Size(174, 15)
        Me.lblShotokuKojoGaku_1.TabIndex = 632
        Me.lblShotokuKojoGaku_1.Text = "控除した金額"
        '
        'lblShotokuZeiTotal_2
        '
        Appearance301.TextHAlignAsString = "Center"
        Appearance301.TextVAlignAsString = "Top"
        Me.lblShotokuZeiTotal_2.Appearance = Appearance301
        Me.lblShotokuZeiTotal_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuZeiTotal_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeiTotal_2.Location = New System.Drawing.Point(413, 99)
        Me.lblShotokuZeiTotal_2.Name = "lblShotokuZeiTotal_2"
        Me.lblShotokuZeiTotal_2.Size = New System.Drawing.Size(174, 13)
        Me.lblShotokuZeiTotal_2.TabIndex = 630
        Me.lblShotokuZeiTotal_2.Text = "（16）＋（17）"
        '
        'lblShotokuZeiTotal_1
        '
        Appearance302.TextHAlignAsString = "Center"
        Appearance302.TextVAlignAsString = "Bottom"
        Me.lblShotokuZeiTotal_1.Appearance = Appearance302
        Me.lblShotokuZeiTotal_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuZeiTotal_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeiTotal_1.Location = New System.Drawing.Point(413, 84)
        Me.lblShotokuZeiTotal_1.Name = "lblShotokuZeiTotal_1"
        Me.lblShotokuZeiTotal_1.Size = New System.Drawing.Size(174, 15)
        Me.lblShotokuZeiTotal_1.TabIndex = 631
        Me.lblShotokuZeiTotal_1.Text = "計"
        '
        'lblForeignZei_1
        '
        Appearance303.TextVAlignAsString = "Bottom"
        Me.lblForeignZei_1.Appearance = Appearance303
        Me.lblForeignZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignZei_1.JustifyFull = True
        Me.lblForeignZei_1.JustifyPaddingLeft = 1
        Me.lblForeignZei_1.JustifyPaddingRight = 1
        Me.lblForeignZei_1.Location = New System.Drawing.Point(413, 56)
        Me.lblForeignZei_1.Name = "lblForeignZei_1"
        Me.lblForeignZei_1.Size = New System.Drawing.Size(174, 15)
        Me.lblForeignZei_1.TabIndex = 628
        Me.lblForeignZei_1.Text = "外国税額"
        '
        'lblShotokuZei_1
        '
        Appearance304.TextHAlignAsString = "Center"
        Appearance304.TextVAlignAsString = "Middle"
        Me.lblShotokuZei_1.Appearance = Appearance304
        Me.lblShotokuZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZei_1.JustifyFull = True
        Me.lblShotokuZei_1.JustifyPaddingLeft = 1
        Me.lblShotokuZei_1.JustifyPaddingRight = 1
        Me.lblShotokuZei_1.Location = New System.Drawing.Point(413, 4)
        Me.lblShotokuZei_1.Name = "lblShotokuZei_1"
        Me.lblShotokuZei_1.Size = New System.Drawing.Size(174, 39)
        Me.lblShotokuZei_1.TabIndex = 648
        Me.lblShotokuZei_1.Text = "所　 得　 税　 の　 額"
        '
        'lblHojinZeiSpecialKojo_2
        '
        Appearance305.TextHAlignAsString = "Center"
        Appearance305.TextVAlignAsString = "Top"
        Me.lblHojinZeiSpecialKojo_2.Appearance = Appearance305
        Me.lblHojinZeiSpecialKojo_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiSpecialKojo_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiSpecialKojo_2.Location = New System.Drawing.Point(34, 101)
        Me.lblHojinZeiSpecialKojo_2.Name = "lblHojinZeiSpecialKojo_2"
        Me.lblHojinZeiSpecialKojo_2.Size = New System.Drawing.Size(181, 15)
        Me.lblHojinZeiSpecialKojo_2.TabIndex = 646
        Me.lblHojinZeiSpecialKojo_2.Text = "（ 別表六（六）「5」 ）"
        '
        'lblHojinZeiSpecialKojo_1
        '
        Appearance306.TextVAlignAsString = "Middle"
        Me.lblHojinZeiSpecialKojo_1.Appearance = Appearance306
        Me.lblHojinZeiSpecialKojo_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiSpecialKojo_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiSpecialKojo_1.JustifyFull = True
        Me.lblHojinZeiSpecialKojo_1.JustifyPaddingLeft = 1
        Me.lblHojinZeiSpecialKojo_1.JustifyPaddingRight = 1
        Me.lblHojinZeiSpecialKojo_1.Location = New System.Drawing.Point(34, 80)
        Me.lblHojinZeiSpecialKojo_1.Name = "lblHojinZeiSpecialKojo_1"
        Me.lblHojinZeiSpecialKojo_1.Size = New System.Drawing.Size(181, 24)
        Me.lblHojinZeiSpecialKojo_1.TabIndex = 559
        Me.lblHojinZeiSpecialKojo_1.Text = "法人税額の特別控除額"
        '
        'lblZeiKojoChokaGaku
        '
        Appearance307.TextVAlignAsString = "Middle"
        Me.lblZeiKojoChokaGaku.Appearance = Appearance307
        Me.lblZeiKojoChokaGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiKojoChokaGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiKojoChokaGaku.JustifyFull = True
        Me.lblZeiKojoChokaGaku.Location = New System.Drawing.Point(33, 126)
        Me.lblZeiKojoChokaGaku.Name = "lblZeiKojoChokaGaku"
        Me.lblZeiKojoChokaGaku.Size = New System.Drawing.Size(180, 15)
        Me.lblZeiKojoChokaGaku.TabIndex = 991
        Me.lblZeiKojoChokaGaku.Text = "税額控除超過額相当額等の加算額"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance308.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance308
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 516)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 1
        '
        'lblKoteiGuide
        '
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
        '
        'btnReCalc
        '
        Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReCalc.ExecuteEnterClick = False
        Me.btnReCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReCalc.Location = New System.Drawing.Point(676, 32)
        Me.btnReCalc.MoveShiftEnter = True
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(150, 26)
        Me.btnReCalc.TabIndex = 0
        Me.btnReCalc.TabStop = False
        Me.btnReCalc.Text = "再計算・再表示"
        Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'CorporateTaxReturnForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.btnReCalc)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB01"
        Me.ReportClassName = New String() {"HtsB01Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.btnReCalc, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.chkEtaxKampukinTuchiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkChihoHojinzeiKisaiFuyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKampuKinyuOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderDown_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderDown_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderDown_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderDown_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderDown_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderUp_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderUp_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderUp_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderUp_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUnderUp_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCommon.ResumeLayout(False)
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuSonekiShobunKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDohiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAoiroShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiriCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiShoriBeppyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiShoriYohi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiShoriShokan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRangaiOver.ResumeLayout(False)
        CType(Me.txtRangaiOver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiShoriGaikyosho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiShoriGyoshumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuJigyoGaikyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuItenShisanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuKeiyakushoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuSonekiCalcKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuKamouKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempuTaishakuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShinkokusho.ResumeLayout(False)
        CType(Me.cboChihoHojinzeiShinkokusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHojinzeiShinkokusho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyogakuTeishutsuKbn.ResumeLayout(False)
        CType(Me.txtTekiyogakuTeishutsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanCalcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanCalcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishiho30Jo.ResumeLayout(False)
        CType(Me.cboZeirishiho33Jo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeirishiho30Jo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishiName.ResumeLayout(False)
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocalCorporateTaxPanel.ResumeLayout(False)
        Me.LocalCorporateTaxPanel.PerformLayout()
        CType(Me.txtChihoKijunHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoChukanNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoForeignZeiKampuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKasoKeiriKojoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoChukanHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKampuZeiSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShuseiNofuZeiTenki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKakuteiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoSashihikiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShotokuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoRyuhoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoChihoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKazeiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKijunRyuhoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJoyoRiekiHaito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYubinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYubinChokinNumberR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYubinChokinNumberF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKampuZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHojinZei.ResumeLayout(False)
        CType(Me.txtYokukiKurikoshiKesson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriKojoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiNofuZeiTenki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuZeiKampuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuSeikyuZeiSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiSpecialKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuNonKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiShotokuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiTochiRiekiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiTotalSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiTochiRiekiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiNofuZeiTenkiSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuTotalSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuSeikyuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
