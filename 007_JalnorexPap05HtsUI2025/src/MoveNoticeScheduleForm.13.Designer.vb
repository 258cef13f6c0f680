Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance538 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance539 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance540 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance541 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance542 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance543 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance544 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance545 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance546 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance547 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance548 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance549 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance550 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance551 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance552 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance553 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance554 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance555 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance556 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance557 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance558 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance559 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance560 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance561 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance562 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance563 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance564 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance565 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance566 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance567 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance568 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance569 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance570 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance571 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance572 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance573 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance574 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'lblToshimaku
        '
        appearance538.TextHAlignAsString = "Center"
        appearance538.TextVAlignAsString = "Middle"
        Me.lblToshimaku.Appearance = appearance538
        Me.lblToshimaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshimaku.JustifyFull = True
        Me.lblToshimaku.Location = New System.Drawing.Point(30, 755)
        Me.lblToshimaku.Name = "lblToshimaku"
        Me.lblToshimaku.Size = New System.Drawing.Size(60, 15)
        Me.lblToshimaku.TabIndex = 106
        Me.lblToshimaku.Text = "豊島区"
        '
        'lblSuginamiku
        '
        appearance539.TextHAlignAsString = "Center"
        appearance539.TextVAlignAsString = "Middle"
        Me.lblSuginamiku.Appearance = appearance539
        Me.lblSuginamiku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuginamiku.JustifyFull = True
        Me.lblSuginamiku.Location = New System.Drawing.Point(30, 717)
        Me.lblSuginamiku.Name = "lblSuginamiku"
        Me.lblSuginamiku.Size = New System.Drawing.Size(60, 15)
        Me.lblSuginamiku.TabIndex = 105
        Me.lblSuginamiku.Text = "杉並区"
        '
        'lblShibuyaku
        '
        appearance540.TextHAlignAsString = "Center"
        appearance540.TextVAlignAsString = "Middle"
        Me.lblShibuyaku.Appearance = appearance540
        Me.lblShibuyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShibuyaku.JustifyFull = True
        Me.lblShibuyaku.Location = New System.Drawing.Point(30, 641)
        Me.lblShibuyaku.Name = "lblShibuyaku"
        Me.lblShibuyaku.Size = New System.Drawing.Size(60, 15)
        Me.lblShibuyaku.TabIndex = 104
        Me.lblShibuyaku.Text = "渋谷区"
        '
        'lblSetagayaku
        '
        appearance541.TextHAlignAsString = "Center"
        appearance541.TextVAlignAsString = "Middle"
        Me.lblSetagayaku.Appearance = appearance541
        Me.lblSetagayaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetagayaku.JustifyFull = True
        Me.lblSetagayaku.Location = New System.Drawing.Point(30, 603)
        Me.lblSetagayaku.Name = "lblSetagayaku"
        Me.lblSetagayaku.Size = New System.Drawing.Size(60, 15)
        Me.lblSetagayaku.TabIndex = 103
        Me.lblSetagayaku.Text = "世田谷区"
        '
        'lblOhtaku
        '
        appearance542.TextHAlignAsString = "Center"
        appearance542.TextVAlignAsString = "Middle"
        Me.lblOhtaku.Appearance = appearance542
        Me.lblOhtaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOhtaku.JustifyFull = True
        Me.lblOhtaku.Location = New System.Drawing.Point(30, 565)
        Me.lblOhtaku.Name = "lblOhtaku"
        Me.lblOhtaku.Size = New System.Drawing.Size(60, 15)
        Me.lblOhtaku.TabIndex = 102
        Me.lblOhtaku.Text = "大田区"
        '
        'lblMeguroku
        '
        appearance543.TextHAlignAsString = "Center"
        appearance543.TextVAlignAsString = "Middle"
        Me.lblMeguroku.Appearance = appearance543
        Me.lblMeguroku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeguroku.JustifyFull = True
        Me.lblMeguroku.Location = New System.Drawing.Point(30, 527)
        Me.lblMeguroku.Name = "lblMeguroku"
        Me.lblMeguroku.Size = New System.Drawing.Size(60, 15)
        Me.lblMeguroku.TabIndex = 101
        Me.lblMeguroku.Text = "目黒区"
        '
        'lblShinagawaku
        '
        appearance544.TextHAlignAsString = "Center"
        appearance544.TextVAlignAsString = "Middle"
        Me.lblShinagawaku.Appearance = appearance544
        Me.lblShinagawaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinagawaku.JustifyFull = True
        Me.lblShinagawaku.Location = New System.Drawing.Point(30, 490)
        Me.lblShinagawaku.Name = "lblShinagawaku"
        Me.lblShinagawaku.Size = New System.Drawing.Size(60, 15)
        Me.lblShinagawaku.TabIndex = 100
        Me.lblShinagawaku.Text = "品川区"
        '
        'lblKoutoku
        '
        appearance545.TextHAlignAsString = "Center"
        appearance545.TextVAlignAsString = "Middle"
        Me.lblKoutoku.Appearance = appearance545
        Me.lblKoutoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoutoku.JustifyFull = True
        Me.lblKoutoku.Location = New System.Drawing.Point(30, 451)
        Me.lblKoutoku.Name = "lblKoutoku"
        Me.lblKoutoku.Size = New System.Drawing.Size(60, 15)
        Me.lblKoutoku.TabIndex = 99
        Me.lblKoutoku.Text = "江東区"
        '
        'lblSumidaku
        '
        appearance546.TextHAlignAsString = "Center"
        appearance546.TextVAlignAsString = "Middle"
        Me.lblSumidaku.Appearance = appearance546
        Me.lblSumidaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSumidaku.JustifyFull = True
        Me.lblSumidaku.Location = New System.Drawing.Point(30, 413)
        Me.lblSumidaku.Name = "lblSumidaku"
        Me.lblSumidaku.Size = New System.Drawing.Size(60, 15)
        Me.lblSumidaku.TabIndex = 98
        Me.lblSumidaku.Text = "墨田区"
        '
        'lblTaitoku
        '
        appearance547.TextHAlignAsString = "Center"
        appearance547.TextVAlignAsString = "Middle"
        Me.lblTaitoku.Appearance = appearance547
        Me.lblTaitoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaitoku.JustifyFull = True
        Me.lblTaitoku.Location = New System.Drawing.Point(30, 375)
        Me.lblTaitoku.Name = "lblTaitoku"
        Me.lblTaitoku.Size = New System.Drawing.Size(60, 15)
        Me.lblTaitoku.TabIndex = 97
        Me.lblTaitoku.Text = "台東区"
        '
        'lblBunkyoku
        '
        appearance548.TextHAlignAsString = "Center"
        appearance548.TextVAlignAsString = "Middle"
        Me.lblBunkyoku.Appearance = appearance548
        Me.lblBunkyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunkyoku.JustifyFull = True
        Me.lblBunkyoku.Location = New System.Drawing.Point(30, 337)
        Me.lblBunkyoku.Name = "lblBunkyoku"
        Me.lblBunkyoku.Size = New System.Drawing.Size(60, 15)
        Me.lblBunkyoku.TabIndex = 96
        Me.lblBunkyoku.Text = "文京区"
        '
        'lblShinjukuku
        '
        appearance549.TextHAlignAsString = "Center"
        appearance549.TextVAlignAsString = "Middle"
        Me.lblShinjukuku.Appearance = appearance549
        Me.lblShinjukuku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinjukuku.JustifyFull = True
        Me.lblShinjukuku.Location = New System.Drawing.Point(30, 299)
        Me.lblShinjukuku.Name = "lblShinjukuku"
        Me.lblShinjukuku.Size = New System.Drawing.Size(60, 15)
        Me.lblShinjukuku.TabIndex = 95
        Me.lblShinjukuku.Text = "新宿区"
        '
        'lblMinatoku
        '
        appearance550.TextHAlignAsString = "Center"
        appearance550.TextVAlignAsString = "Middle"
        Me.lblMinatoku.Appearance = appearance550
        Me.lblMinatoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinatoku.JustifyFull = True
        Me.lblMinatoku.Location = New System.Drawing.Point(30, 261)
        Me.lblMinatoku.Name = "lblMinatoku"
        Me.lblMinatoku.Size = New System.Drawing.Size(60, 15)
        Me.lblMinatoku.TabIndex = 94
        Me.lblMinatoku.Text = "港区"
        '
        'lblChuohku
        '
        appearance551.TextHAlignAsString = "Center"
        appearance551.TextVAlignAsString = "Middle"
        Me.lblChuohku.Appearance = appearance551
        Me.lblChuohku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChuohku.JustifyFull = True
        Me.lblChuohku.Location = New System.Drawing.Point(30, 223)
        Me.lblChuohku.Name = "lblChuohku"
        Me.lblChuohku.Size = New System.Drawing.Size(60, 15)
        Me.lblChuohku.TabIndex = 93
        Me.lblChuohku.Text = "中央区"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineHorizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(4, 743)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine52.TabIndex = 84
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineVertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(23, 173)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 874)
        Me.JalnorexLine10.TabIndex = 9
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineVertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 1077)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'RowNumberLabel22
        '
        appearance552.TextHAlignAsString = "Center"
        appearance552.TextVAlignAsString = "Middle"
        Me.RowNumberLabel22.Appearance = appearance552
        Me.RowNumberLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel22.Location = New System.Drawing.Point(3, 984)
        Me.RowNumberLabel22.Name = "lblNo22"
        Me.RowNumberLabel22.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel22.TabIndex = 80
        Me.RowNumberLabel22.Text = "22"
        '
        'RowNumberLabel21
        '
        appearance553.TextHAlignAsString = "Center"
        appearance553.TextVAlignAsString = "Middle"
        Me.RowNumberLabel21.Appearance = appearance553
        Me.RowNumberLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel21.Location = New System.Drawing.Point(3, 946)
        Me.RowNumberLabel21.Name = "lblNo21"
        Me.RowNumberLabel21.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel21.TabIndex = 79
        Me.RowNumberLabel21.Text = "21"
        '
        'RowNumberLabel20
        '
        appearance554.TextHAlignAsString = "Center"
        appearance554.TextVAlignAsString = "Middle"
        Me.RowNumberLabel20.Appearance = appearance554
        Me.RowNumberLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel20.Location = New System.Drawing.Point(3, 907)
        Me.RowNumberLabel20.Name = "lblNo20"
        Me.RowNumberLabel20.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel20.TabIndex = 78
        Me.RowNumberLabel20.Text = "20"
        '
        'RowNumberLabel19
        '
        appearance555.TextHAlignAsString = "Center"
        appearance555.TextVAlignAsString = "Middle"
        Me.RowNumberLabel19.Appearance = appearance555
        Me.RowNumberLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel19.Location = New System.Drawing.Point(3, 869)
        Me.RowNumberLabel19.Name = "lblNo19"
        Me.RowNumberLabel19.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel19.TabIndex = 77
        Me.RowNumberLabel19.Text = "19"
        '
        'RowNumberLabel18
        '
        appearance556.TextHAlignAsString = "Center"
        appearance556.TextVAlignAsString = "Middle"
        Me.RowNumberLabel18.Appearance = appearance556
        Me.RowNumberLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel18.Location = New System.Drawing.Point(3, 831)
        Me.RowNumberLabel18.Name = "lblNo18"
        Me.RowNumberLabel18.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel18.TabIndex = 76
        Me.RowNumberLabel18.Text = "18"
        '
        'RowNumberLabel17
        '
        appearance557.TextHAlignAsString = "Center"
        appearance557.TextVAlignAsString = "Middle"
        Me.RowNumberLabel17.Appearance = appearance557
        Me.RowNumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel17.Location = New System.Drawing.Point(3, 793)
        Me.RowNumberLabel17.Name = "lblNo17"
        Me.RowNumberLabel17.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel17.TabIndex = 75
        Me.RowNumberLabel17.Text = "17"
        '
        'RowNumberLabel16
        '
        appearance558.TextHAlignAsString = "Center"
        appearance558.TextVAlignAsString = "Middle"
        Me.RowNumberLabel16.Appearance = appearance558
        Me.RowNumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel16.Location = New System.Drawing.Point(3, 755)
        Me.RowNumberLabel16.Name = "lblNo16"
        Me.RowNumberLabel16.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel16.TabIndex = 74
        Me.RowNumberLabel16.Text = "16"
        '
        'RowNumberLabel15
        '
        appearance559.TextHAlignAsString = "Center"
        appearance559.TextVAlignAsString = "Middle"
        Me.RowNumberLabel15.Appearance = appearance559
        Me.RowNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel15.Location = New System.Drawing.Point(3, 717)
        Me.RowNumberLabel15.Name = "lblNo15"
        Me.RowNumberLabel15.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel15.TabIndex = 73
        Me.RowNumberLabel15.Text = "15"
        '
        'RowNumberLabel14
        '
        appearance560.TextHAlignAsString = "Center"
        appearance560.TextVAlignAsString = "Middle"
        Me.RowNumberLabel14.Appearance = appearance560
        Me.RowNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel14.Location = New System.Drawing.Point(3, 679)
        Me.RowNumberLabel14.Name = "lblNo14"
        Me.RowNumberLabel14.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel14.TabIndex = 72
        Me.RowNumberLabel14.Text = "14"
        '
        'RowNumberLabel13
        '
        appearance561.TextHAlignAsString = "Center"
        appearance561.TextVAlignAsString = "Middle"
        Me.RowNumberLabel13.Appearance = appearance561
        Me.RowNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel13.Location = New System.Drawing.Point(3, 642)
        Me.RowNumberLabel13.Name = "lblNo13"
        Me.RowNumberLabel13.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel13.TabIndex = 71
        Me.RowNumberLabel13.Text = "13"
        '
        'RowNumberLabel12
        '
        appearance562.TextHAlignAsString = "Center"
        appearance562.TextVAlignAsString = "Middle"
        Me.RowNumberLabel12.Appearance = appearance562
        Me.RowNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel12.Location = New System.Drawing.Point(3, 603)
        Me.RowNumberLabel12.Name = "lblNo12"
        Me.RowNumberLabel12.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel12.TabIndex = 70
        Me.RowNumberLabel12.Text = "12"
        '
        'RowNumberLabel11
        '
        appearance563.TextHAlignAsString = "Center"
        appearance563.TextVAlignAsString = "Middle"
        Me.RowNumberLabel11.Appearance = appearance563
        Me.RowNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel11.Location = New System.Drawing.Point(3, 565)
        Me.RowNumberLabel11.Name = "lblNo11"
        Me.RowNumberLabel11.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel11.TabIndex = 69
        Me.RowNumberLabel11.Text = "11"
        '
        'RowNumberLabel10
        '
        appearance564.TextHAlignAsString = "Center"
        appearance564.TextVAlignAsString = "Middle"
        Me.RowNumberLabel10.Appearance = appearance564
        Me.RowNumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel10.Location = New System.Drawing.Point(3, 527)
        Me.RowNumberLabel10.Name = "lblNo10"
        Me.RowNumberLabel10.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel10.TabIndex = 68
        Me.RowNumberLabel10.Text = "10"
        '
        'RowNumberLabel9
        '
        appearance565.TextHAlignAsString = "Center"
        appearance565.TextVAlignAsString = "Middle"
        Me.RowNumberLabel9.Appearance = appearance565
        Me.RowNumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel9.Location = New System.Drawing.Point(4, 490)
        Me.RowNumberLabel9.Name = "lblNo9"
        Me.RowNumberLabel9.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel9.TabIndex = 67
        Me.RowNumberLabel9.Text = "9"
        '
        'RowNumberLabel8
        '
        appearance566.TextHAlignAsString = "Center"
        appearance566.TextVAlignAsString = "Middle"
        Me.RowNumberLabel8.Appearance = appearance566
        Me.RowNumberLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel8.Location = New System.Drawing.Point(4, 451)
        Me.RowNumberLabel8.Name = "lblNo8"
        Me.RowNumberLabel8.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel8.TabIndex = 66
        Me.RowNumberLabel8.Text = "8"
        '
        'RowNumberLabel7
        '
        appearance567.TextHAlignAsString = "Center"
        appearance567.TextVAlignAsString = "Middle"
        Me.RowNumberLabel7.Appearance = appearance567
        Me.RowNumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel7.Location = New System.Drawing.Point(4, 413)
        Me.RowNumberLabel7.Name = "lblNo7"
        Me.RowNumberLabel7.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel7.TabIndex = 65
        Me.RowNumberLabel7.Text = "7"
        '
        'RowNumberLabel6
        '
        appearance568.TextHAlignAsString = "Center"
        appearance568.TextVAlignAsString = "Middle"
        Me.RowNumberLabel6.Appearance = appearance568
        Me.RowNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel6.Location = New System.Drawing.Point(4, 375)
        Me.RowNumberLabel6.Name = "lblNo6"
        Me.RowNumberLabel6.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel6.TabIndex = 64
        Me.RowNumberLabel6.Text = "6"
        '
        'RowNumberLabel5
        '
        appearance569.TextHAlignAsString = "Center"
        appearance569.TextVAlignAsString = "Middle"
        Me.RowNumberLabel5.Appearance = appearance569
        Me.RowNumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel5.Location = New System.Drawing.Point(4, 337)
        Me.RowNumberLabel5.Name = "lblNo5"
        Me.RowNumberLabel5.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel5.TabIndex = 63
        Me.RowNumberLabel5.Text = "5"
        '
        'RowNumberLabel4
        '
        appearance570.TextHAlignAsString = "Center"
        appearance570.TextVAlignAsString = "Middle"
        Me.RowNumberLabel4.Appearance = appearance570
        Me.RowNumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel4.Location = New System.Drawing.Point(4, 299)
        Me.RowNumberLabel4.Name = "lblNo4"
        Me.RowNumberLabel4.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel4.TabIndex = 62
        Me.RowNumberLabel4.Text = "4"
        '
        'RowNumberLabel3
        '
        appearance571.TextHAlignAsString = "Center"
        appearance571.TextVAlignAsString = "Middle"
        Me.RowNumberLabel3.Appearance = appearance571
        Me.RowNumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel3.Location = New System.Drawing.Point(4, 261)
        Me.RowNumberLabel3.Name = "lblNo3"
        Me.RowNumberLabel3.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel3.TabIndex = 61
        Me.RowNumberLabel3.Text = "3"
        '
        'txtJimushoName03
        '
        Me.txtJimushoName03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName03.HighlightText = True
        Me.txtJimushoName03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName03.Location = New System.Drawing.Point(99, 251)
        Me.txtJimushoName03.MaxLength = 24
        Me.txtJimushoName03.Name = "txtJimushoName03"
        Me.txtJimushoName03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJimushoName03.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName03.TabIndex = 18
        Me.txtJimushoName03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJugyoshaTotal02
        '
        Me.txtJugyoshaTotal02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal02.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtJugyoshaTotal02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal02.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal02.Location = New System.Drawing.Point(333, 219)
        Me.txtJugyoshaTotal02.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal02.Name = "txtJugyoshaTotal02"
        Me.txtJugyoshaTotal02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJugyoshaTotal02.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal02.TabIndex = 17
        Me.txtJugyoshaTotal02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal02.Value = Nothing
        '
        'txtJimushoName02
        '
        Me.txtJimushoName02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName02.HighlightText = True
        Me.txtJimushoName02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName02.Location = New System.Drawing.Point(99, 213)
        Me.txtJimushoName02.MaxLength = 24
        Me.txtJimushoName02.Name = "txtJimushoName02"
        Me.txtJimushoName02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJimushoName02.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName02.TabIndex = 14
        Me.txtJimushoName02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki02
        '
        Me.txtTsuki02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki02.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtTsuki02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki02.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki02.Location = New System.Drawing.Point(303, 219)
        Me.txtTsuki02.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki02.Name = "txtTsuki02"
        Me.txtTsuki02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTsuki02.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki02.TabIndex = 16
        Me.txtTsuki02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTsuki02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki02.Value = Nothing
        '
        'lblTokubetsuAddress
        '
        appearance572.TextHAlignAsString = "Center"
        appearance572.TextVAlignAsString = "Middle"
        Me.lblTokubetsuAddress.Appearance = appearance572
        Me.lblTokubetsuAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuAddress.JustifyFull = True
        Me.lblTokubetsuAddress.Location = New System.Drawing.Point(11, 152)
        Me.lblTokubetsuAddress.Name = "lblTokubetsuAddress"
        Me.lblTokubetsuAddress.Size = New System.Drawing.Size(79, 17)
        Me.lblTokubetsuAddress.TabIndex = 50
        Me.lblTokubetsuAddress.Text = "所在地"
        '
        'lblTokubetsuMeisho
        '
        appearance573.TextHAlignAsString = "Center"
        appearance573.TextVAlignAsString = "Middle"
        Me.lblTokubetsuMeisho.Appearance = appearance573
        Me.lblTokubetsuMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuMeisho.Location = New System.Drawing.Point(136, 149)
        Me.lblTokubetsuMeisho.Name = "lblTokubetsuMeisho"
        Me.lblTokubetsuMeisho.Size = New System.Drawing.Size(121, 24)
        Me.lblTokubetsuMeisho.TabIndex = 49
        Me.lblTokubetsuMeisho.Text = "名　　　　称　　　　（外　　　箇所）"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineVertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(330, 147)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 933)
        Me.JalnorexLine13.TabIndex = 12
        Me.JalnorexLine13.TabStop = False
        '
        'lblTokubetsuTsukisu
        '
        appearance574.TextHAlignAsString = "Center"
        appearance574.TextVAlignAsString = "Middle"
        Me.lblTokubetsuTsukisu.Appearance = appearance574
        Me.lblTokubetsuTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuTsukisu.Location = New System.Drawing.Point(300, 152)
        Me.lblTokubetsuTsukisu.Name = "lblTokubetsuTsukisu"
        Me.lblTokubetsuTsukisu.Size = New System.Drawing.Size(30, 18)
        Me.lblTokubetsuTsukisu.TabIndex = 48
        Me.lblTokubetsuTsukisu.Text = "月数"
        '
        'txtJugyoshaTotal01
        '
        Me.txtJugyoshaTotal01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal01.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtJugyoshaTotal01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal01.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal01.Location = New System.Drawing.Point(333, 185)
        Me.txtJugyoshaTotal01.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal01.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
